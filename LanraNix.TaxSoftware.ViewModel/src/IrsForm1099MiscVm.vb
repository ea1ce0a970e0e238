''' <summary>1099-MISC (miscellaneous income): the boxes of the form, saved to IrsFormData1099Misc.</summary>
Public Class IrsForm1099MiscVm
    Inherits BaseIrsFormVm

    ''' <summary>
    ''' Saved under "IsSoldResaleProducts5000Plus", a key unlike the property name.
    ''' </summary>
    Public Property HasPayerMadeDirectSalesGt5000 As Boolean
    Public Property IsFatcaFilingRequirement As Boolean
    Public Property IsSecondTaxIdNotice As Boolean
    ''' <summary>
    ''' Amounts stay typed strings. TaxColumns prefixes each key with Amt and renames several, for
    ''' example Rents to "AmtRent" and PmtMedicalAndHealthCare to "AmtMedicalPayments".
    ''' </summary>
    Public Property Rents As String
    Public Property Royalties As String
    Public Property OtherIncome As String
    Public Property FederalTaxWithheld As String
    Public Property FishingBoatProceeds As String
    Public Property PmtMedicalAndHealthCare As String
    ''' <summary>Box 7, nonemployee compensation (NEC).</summary>
    Public Property NonEmployeeCompensation As String
    Public Property PmtSubstituteInLieuOfDivOrInt As String
    Public Property CropInsuranceProceeds As String
    Public Property PmtExcessGoldenParachute As String
    Public Property PmtGrossProceedsToAttorney As String
    Public Property Section409ADeferrals As String
    Public Property Section409AIncome As String
    ''' <summary>
    ''' This form declares its own state code, payer state ID and state income pairs instead of
    ''' using the inherited State1 and StateIdNo1 values. Only the withholding, StateTaxWithheld1
    ''' and StateTaxWithheld2, comes from the base.
    ''' </summary>
    Public Property StateCode1 As String
    Public Property StateCode2 As String
    ''' <summary>
    ''' StateId1 and StateId2 are saved as "PayerStateCode01" and "PayerStateCode02".
    ''' </summary>
    Public Property StateId1 As String
    Public Property StateId2 As String
    Public Property StateIncome1 As String
    Public Property StateIncome2 As String

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099Misc"

    ''' <summary>
    ''' Builds the row to save. Amounts, including both state incomes and the inherited withholding,
    ''' go through Amount, while codes, IDs and flags pass unchanged. State keys use a two-digit
    ''' suffix ("StateCode01", "AmtTaxWithheldState02"), unlike the "State1"-style keys of 1099-DIV,
    ''' 1099-G and 1099-INT. Each key must appear once, or the initializer throws.
    ''' </summary>
    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {
            {"AccountNumber", AccountNumber}, {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected},
            {"IsFATCA", IsFatcaFilingRequirement}, {"IsSecondTaxIdNoted", IsSecondTaxIdNotice},
            {"IsSoldResaleProducts5000Plus", HasPayerMadeDirectSalesGt5000},
            {"AmtRent", Amount(Rents)}, {"AmtRoyalties", Amount(Royalties)}, {"AmtOtherIncome", Amount(OtherIncome)},
            {"AmtFederalIncomeTaxWithheld", Amount(FederalTaxWithheld)}, {"AmtFishingBoatProceeds", Amount(FishingBoatProceeds)},
            {"AmtMedicalPayments", Amount(PmtMedicalAndHealthCare)}, {"AmtNonEeCompensation", Amount(NonEmployeeCompensation)},
            {"AmtSubstitutePayInLieuDivOrInt", Amount(PmtSubstituteInLieuOfDivOrInt)},
            {"AmtCropInsuranceProceeds", Amount(CropInsuranceProceeds)}, {"AmtExcessGoldParachutePmt", Amount(PmtExcessGoldenParachute)},
            {"AmtGrossProceedsPaidAttorney", Amount(PmtGrossProceedsToAttorney)},
            {"AmtSection409ADeferrals", Amount(Section409ADeferrals)}, {"AmtSection409AIncome", Amount(Section409AIncome)},
            {"StateCode01", StateCode1}, {"StateCode02", StateCode2}, {"PayerStateCode01", StateId1}, {"PayerStateCode02", StateId2},
            {"AmtTaxWithheldState01", Amount(StateTaxWithheld1)}, {"AmtTaxWithheldState02", Amount(StateTaxWithheld2)},
            {"AmtIncomeState01", Amount(StateIncome1)}, {"AmtIncomeState02", Amount(StateIncome2)}}
    End Function
End Class
