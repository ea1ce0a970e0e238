''' <summary>1099-INT (interest income): the boxes of the form, saved to IrsFormData1099Int.</summary>
Public Class IrsForm1099IntVm
    Inherits BaseIrsFormVm

    ''' <summary>
    ''' Text, saved as typed under "PayerRTN".
    ''' </summary>
    Public Property PayerRtn As String
    ''' <summary>
    ''' Amounts here are saved under keys with no Amt prefix that mostly equal the property names,
    ''' for example InterestIncome under "InterestIncome"; UsSavingsAndTreas is keyed
    ''' "USSavingsAndTreas".
    ''' </summary>
    Public Property InterestIncome As String
    Public Property EarlyWithdrawal As String
    Public Property UsSavingsAndTreas As String
    Public Property FederalIncome As String
    Public Property Investment As String
    Public Property ForeignTax As String
    ''' <summary>
    ''' ForeignOrUSpossession and TaxExemptAndCusipNo are text and pass to TaxColumns unconverted;
    ''' the latter is keyed "TaxExemptAndCUSIPNo".
    ''' </summary>
    Public Property ForeignOrUSpossession As String
    Public Property TaxExempt As String
    Public Property SpecifiedPrivate As String
    Public Property MarketDiscount As String
    Public Property BondPremium As String
    Public Property BondPremiumOnTreasury As String
    Public Property BondPremiumOnTaxExempt As String
    Public Property TaxExemptAndCusipNo As String
    Public Property IsFatcaFilingRequirement As Boolean
    Public Property IsSecondTaxIdNotice As Boolean

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099Int"

    ''' <summary>
    ''' Builds the row to save: each amount goes through Amount, and text and flags pass as they
    ''' are. Both flags map to the "IsFATCA" and "IsSecondTaxIdNoted" keys used by 1099-B and
    ''' 1099-DIV. The state values are inherited and keyed "StateIDNo1" and "StateIDNo2", with state
    ''' withholding going through Amount. Each key must appear once, or the initializer throws.
    ''' </summary>
    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {
            {"AccountNumber", AccountNumber}, {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected},
            {"IsFATCA", IsFatcaFilingRequirement}, {"IsSecondTaxIdNoted", IsSecondTaxIdNotice}, {"PayerRTN", PayerRtn},
            {"InterestIncome", Amount(InterestIncome)}, {"EarlyWithdrawal", Amount(EarlyWithdrawal)},
            {"USSavingsAndTreas", Amount(UsSavingsAndTreas)}, {"FederalIncome", Amount(FederalIncome)},
            {"Investment", Amount(Investment)}, {"ForeignTax", Amount(ForeignTax)},
            {"ForeignOrUSpossession", ForeignOrUSpossession}, {"TaxExempt", Amount(TaxExempt)},
            {"SpecifiedPrivate", Amount(SpecifiedPrivate)}, {"MarketDiscount", Amount(MarketDiscount)},
            {"BondPremium", Amount(BondPremium)}, {"BondPremiumOnTreasury", Amount(BondPremiumOnTreasury)},
            {"BondPremiumOnTaxExempt", Amount(BondPremiumOnTaxExempt)}, {"TaxExemptAndCUSIPNo", TaxExemptAndCusipNo},
            {"State1", State1}, {"State2", State2}, {"StateIDNo1", StateIdNo1}, {"StateIDNo2", StateIdNo2},
            {"StateTaxWithheld1", Amount(StateTaxWithheld1)}, {"StateTaxWithheld2", Amount(StateTaxWithheld2)}}
    End Function
End Class
