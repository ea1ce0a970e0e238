''' <summary>1099-R (distributions from pensions, annuities, retirement plans, IRAs ...): the boxes of the form, saved to IrsFormData1099R.</summary>
Public Class IrsForm1099Rvm
    Inherits BaseIrsFormVm

    ''' <summary>The date of payment, as typed (MM/DD/YYYY); "" when none.</summary>
    Public Property PaymentDate As String
    ''' <summary>
    ''' Amount boxes hold the text as typed; only TaxColumns turns them into column values, through
    ''' Amount, so the typed text stays as it is until the form is saved.
    ''' </summary>
    Public Property AmtGrossDistribution As String
    Public Property AmtTaxable As String
    ''' <summary>
    ''' Box 2b's two checkboxes are plain booleans saved as they stand, with no tie to the box 2a
    ''' amount.
    ''' </summary>
    Public Property IsNotDetermined As Boolean
    Public Property IsTotalDistribution As Boolean
    Public Property AmtCapitalGain As String
    Public Property AmtFederalTax As String
    Public Property AmtInsurance As String
    Public Property AmtSecurities As String
    ''' <summary>
    ''' Box 7's code is saved as typed text, with no check here against the form's list of codes.
    ''' </summary>
    Public Property DistributionCode As String
    Public Property IsIraSepSimple As Boolean
    Public Property AmtOther As String
    ''' <summary>
    ''' Percent boxes go through WholeOrNull: " 10 " is trimmed and saves 10, while "12.5" or "10%"
    ''' fails Integer.TryParse and saves NULL.
    ''' </summary>
    Public Property PercentOther As String
    Public Property YourPercentage As String
    Public Property AmtTotalContribution As String
    Public Property AmtToIrr As String
    ''' <summary>Box 11, the first year of a designated Roth contribution.</summary>
    Public Property FirstYearOfRoth As String
    ''' <summary>
    ''' FATCA lands in the IsFATCA column, and several other keys differ from their properties in
    ''' case (IsIRASEPSIMPLE, AmtToIRR), so renaming a property does not rename its column.
    ''' </summary>
    Public Property IsFatca As Boolean
    Public Property StateDistribution1 As String
    Public Property StateDistribution2 As String
    Public Property LocalTaxWithheld1 As String
    Public Property LocalTaxWithheld2 As String
    Public Property Local1 As String
    Public Property Local2 As String
    Public Property LocalDistribution1 As String
    Public Property LocalDistribution2 As String

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099R"

    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        ' Each key names a column of TableName, and dates and whole numbers arrive already
        ' converted, NULL when unreadable. PaymentDate tries MM/dd/yyyy and M/d/yyyy first, so a
        ' one-digit month and day are accepted. Any other text is then tried with the current
        ' culture's date parsing before it gives NULL.
        Return New Dictionary(Of String, Object) From {
            {"AccountNumber", AccountNumber}, {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected}, {"IsFATCA", IsFatca},
            {"PaymentDate", DateOrNull(PaymentDate)}, {"AmtGrossDistribution", Amount(AmtGrossDistribution)},
            {"AmtTaxable", Amount(AmtTaxable)}, {"IsNotDetermined", IsNotDetermined}, {"IsTotalDistribution", IsTotalDistribution},
            {"AmtCapitalGain", Amount(AmtCapitalGain)}, {"AmtFederalTax", Amount(AmtFederalTax)},
            {"AmtInsurance", Amount(AmtInsurance)}, {"AmtSecurities", Amount(AmtSecurities)},
            {"DistributionCode", DistributionCode}, {"IsIRASEPSIMPLE", IsIraSepSimple}, {"AmtOther", Amount(AmtOther)},
            {"PercentOther", WholeOrNull(PercentOther)}, {"YourPercentage", WholeOrNull(YourPercentage)},
            {"AmtTotalContribution", Amount(AmtTotalContribution)}, {"AmtToIRR", Amount(AmtToIrr)},
            {"FirstYearOfRoth", WholeOrNull(FirstYearOfRoth)},
            {"StateTaxWithheld1", Amount(StateTaxWithheld1)}, {"StateTaxWithheld2", Amount(StateTaxWithheld2)},
            {"State1", State1}, {"State2", State2}, {"StateIDNo1", StateIdNo1}, {"StateIDNo2", StateIdNo2},
            {"StateDistribution1", Amount(StateDistribution1)}, {"StateDistribution2", Amount(StateDistribution2)},
            {"LocalTaxWithheld1", Amount(LocalTaxWithheld1)}, {"LocalTaxWithheld2", Amount(LocalTaxWithheld2)},
            {"Local1", Local1}, {"Local2", Local2},
            {"LocalDistribution1", Amount(LocalDistribution1)}, {"LocalDistribution2", Amount(LocalDistribution2)}}
    End Function
End Class
