''' <summary>1099-G (certain government payments): the boxes of the form, saved to IrsFormData1099G.</summary>
Public Class IrsForm1099GVm
    Inherits BaseIrsFormVm

    ''' <summary>
    ''' Kept as typed strings until TaxColumns converts them.
    ''' </summary>
    Public Property AmtUnemployment As String
    Public Property AmtStateRefunds As String
    ''' <summary>
    ''' A year, not an amount: saved through WholeOrNull rather than Amount.
    ''' </summary>
    Public Property Box2TaxYear As String
    Public Property AmtFederalTax As String
    Public Property AmtRtaa As String
    Public Property AmtGrants As String
    Public Property AmtAgriculture As String
    Public Property AmtMarketGain As String
    ''' <summary>
    ''' Saved under "IsTradeIncome" and "IsSecondTaxIdNoted"; the second key differs from the
    ''' property name.
    ''' </summary>
    Public Property IsTradeIncome As Boolean
    Public Property IsSecondTaxIdNotice As Boolean

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099G"

    ''' <summary>
    ''' Builds the row to save. Amounts go through Amount and Box2TaxYear through WholeOrNull, while
    ''' flags and state codes pass unchanged; AmtRtaa is keyed "AmtRTAA". The state values and their
    ''' withholding come from inherited members, keyed "StateIDNo1" and "StateIDNo2" as in 1099-DIV
    ''' and 1099-INT.
    ''' </summary>
    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {
            {"AccountNumber", AccountNumber}, {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected},
            {"IsTradeIncome", IsTradeIncome}, {"IsSecondTaxIdNoted", IsSecondTaxIdNotice},
            {"AmtUnemployment", Amount(AmtUnemployment)}, {"AmtStateRefunds", Amount(AmtStateRefunds)},
            {"Box2TaxYear", WholeOrNull(Box2TaxYear)},
            {"AmtFederalTax", Amount(AmtFederalTax)}, {"AmtRTAA", Amount(AmtRtaa)}, {"AmtGrants", Amount(AmtGrants)},
            {"AmtAgriculture", Amount(AmtAgriculture)}, {"AmtMarketGain", Amount(AmtMarketGain)},
            {"State1", State1}, {"State2", State2}, {"StateIDNo1", StateIdNo1}, {"StateIDNo2", StateIdNo2},
            {"StateTaxWithheld1", Amount(StateTaxWithheld1)}, {"StateTaxWithheld2", Amount(StateTaxWithheld2)}}
    End Function
End Class
