''' <summary>1099-B (proceeds from broker and barter exchange transactions): the boxes of the form, saved to IrsFormData1099b.</summary>
Public Class IrsForm1099BVm
    Inherits BaseIrsFormVm

    ''' <summary>
    ''' Every value is held as the typed string or Boolean, and conversion happens only in
    ''' TaxColumns.
    ''' </summary>
    Public Property Form8949Code As String
    Public Property Form8949CodeDescription As String
    Public Property PropertyDescription As String
    Public Property Cusip As String
    ''' <summary>
    ''' The two dates stay strings here and go through DateOrNull when saved.
    ''' </summary>
    Public Property DateAcquired As String
    Public Property DateSold As String
    Public Property AmtProceeds As String
    Public Property AmtCost As String
    Public Property AmtMarketDiscount As String
    Public Property AmtWashSales As String
    Public Property AmtFederalTax As String
    Public Property AmtCurrentClosedContract As String
    Public Property AmtPriorOpenContract As String
    Public Property AmtCurrentOpenContract As String
    Public Property AmtAggregateProfit As String
    Public Property AmtBartering As String
    ''' <summary>
    ''' Each of these twelve flags is saved under its own key in TaxColumns.
    ''' </summary>
    Public Property IsSecondTaxIdNoted As Boolean
    Public Property IsIrsReported As Boolean
    Public Property IsLongTerm As Boolean
    Public Property IsOrdinary As Boolean
    Public Property IsShortTerm As Boolean
    Public Property IsNoncovered As Boolean
    Public Property IsLossNotAllowed As Boolean
    Public Property IsGrossProceeds As Boolean
    Public Property IsNetProceeds As Boolean
    Public Property IsCollectibles As Boolean
    Public Property IsQof As Boolean
    Public Property IsFatca As Boolean

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099b"

    ''' <summary>
    ''' Builds the row to save: text goes as it is, amounts go through Amount and dates through
    ''' DateOrNull. Keys are spelled independently of the properties: Cusip becomes "CUSIP", IsFatca
    ''' "IsFATCA", IsQof "IsQOF" and Form8949Code "FORM8949Code". The state ID keys here are
    ''' "StateIdNo1" and "StateIdNo2", while 1099-DIV uses "StateIDNo1". State1, State2, StateIdNo1,
    ''' StateIdNo2 and the two StateTaxWithheld values are inherited. A key repeated in the
    ''' initializer would throw when the dictionary is built.
    ''' </summary>
    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {
            {"AccountNumber", AccountNumber}, {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected},
            {"IsFATCA", IsFatca}, {"IsSecondTaxIdNoted", IsSecondTaxIdNoted}, {"CUSIP", Cusip},
            {"FORM8949Code", Form8949Code}, {"FORM8949CodeDescription", Form8949CodeDescription},
            {"PropertyDescription", PropertyDescription}, {"DateAcquired", DateOrNull(DateAcquired)}, {"DateSold", DateOrNull(DateSold)},
            {"AmtProceeds", Amount(AmtProceeds)}, {"AmtCost", Amount(AmtCost)}, {"AmtMarketDiscount", Amount(AmtMarketDiscount)},
            {"AmtWashSales", Amount(AmtWashSales)}, {"AmtFederalTax", Amount(AmtFederalTax)},
            {"IsShortTerm", IsShortTerm}, {"IsLongTerm", IsLongTerm}, {"IsOrdinary", IsOrdinary}, {"IsIrsReported", IsIrsReported},
            {"IsNoncovered", IsNoncovered}, {"IsGrossProceeds", IsGrossProceeds}, {"IsNetProceeds", IsNetProceeds},
            {"IsLossNotAllowed", IsLossNotAllowed}, {"IsCollectibles", IsCollectibles}, {"IsQOF", IsQof},
            {"AmtCurrentClosedContract", Amount(AmtCurrentClosedContract)}, {"AmtPriorOpenContract", Amount(AmtPriorOpenContract)},
            {"AmtCurrentOpenContract", Amount(AmtCurrentOpenContract)}, {"AmtAggregateProfit", Amount(AmtAggregateProfit)},
            {"AmtBartering", Amount(AmtBartering)},
            {"State1", State1}, {"State2", State2}, {"StateIdNo1", StateIdNo1}, {"StateIdNo2", StateIdNo2},
            {"StateTaxWithheld1", Amount(StateTaxWithheld1)}, {"StateTaxWithheld2", Amount(StateTaxWithheld2)}}
    End Function
End Class
