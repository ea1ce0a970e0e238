''' <summary>W-2 (wage and tax statement): the boxes of one employee's form, saved to IrsFormDataW2.</summary>
Public Class IrsFormW2Vm
    Inherits BaseIrsFormVm

    ''' <summary>The social security wage base and rates of the tax year (2019).</summary>
    Public ReadOnly Property SocialWagesAmount As Double = 132900
    ''' <summary>
    ''' The wage base times this rate gives SocialTaxAmount: 132,900 × 0.062 = 8,239.80.
    ''' </summary>
    Public ReadOnly Property SocialTaxPercent As Double = 0.062
    ''' <summary>
    ''' A literal, not computed from the two values above, so a new wage base or rate means changing
    ''' it here and in the reminder strings below.
    ''' </summary>
    Public ReadOnly Property SocialTaxAmount As Double = 8239.8
    ''' <summary>
    ''' Medicare rate, with no wage base beside it: 50,000 of Medicare wages at this rate gives 725.
    ''' </summary>
    Public ReadOnly Property MedicareTaxPercent As Double = 0.0145
    ''' <summary>The limits as the reminders show them.</summary>
    Public ReadOnly Property SocialWages As String = "$132,900.00"
    ''' <summary>
    ''' Fixed display text, not formatted from SocialWagesAmount and SocialTaxAmount, so each string
    ''' must be kept equal to its number by hand.
    ''' </summary>
    Public ReadOnly Property SocialTax As String = "$8,239.80"

    Public Property ControlNo As String
    ''' <summary>
    ''' Amount boxes hold typed text. TaxColumns renames each one to its column and passes it
    ''' through Amount, for example Wages to AmtWages, FedTax to AmtFedIncomeTWH and SsTax to
    ''' AmtSSTWH.
    ''' </summary>
    Public Property Wages As String
    Public Property FedTax As String
    Public Property SsWages As String
    Public Property SsTax As String
    Public Property MedicareWagesTips As String
    Public Property MedicareTax As String
    Public Property SsTips As String
    Public Property AllocatedTips As String
    ''' <summary>
    ''' Saved as typed text, like ControlNo.
    ''' </summary>
    Public Property VerificationCode As String
    Public Property DependentCareBenefits As String
    Public Property NonqualifiedPlans As String
    ''' <summary>
    ''' Box 12 a to d: CodeX pairs with AmtX by letter; the code is saved as text and the amount
    ''' through Amount.
    ''' </summary>
    Public Property CodeA As String
    Public Property CodeB As String
    Public Property CodeC As String
    Public Property CodeD As String
    Public Property AmtA As String
    Public Property AmtB As String
    Public Property AmtC As String
    Public Property AmtD As String
    ''' <summary>
    ''' Box 13's checkboxes, saved as plain booleans.
    ''' </summary>
    Public Property IsStatutoryEmployee As Boolean
    Public Property IsRetirementPlan As Boolean
    Public Property IsThirdPartySickPay As Boolean
    ''' <summary>
    ''' Box 14 labels, each paired with the OtherAmtLine of the same number.
    ''' </summary>
    Public Property OtherLine1 As String
    Public Property OtherLine2 As String
    Public Property OtherLine3 As String
    Public Property OtherAmtLine1 As String
    Public Property OtherAmtLine2 As String
    Public Property OtherAmtLine3 As String
    ''' <summary>
    ''' Two state and local slots. StateIncome and LocalIncome save to AmtStateIncome and
    ''' AmtLocalIncome, the columns a W-2C calls AmtStateTax and AmtLocalTax in its Reported and
    ''' Correct halves.
    ''' </summary>
    Public Property StateCode1 As String
    Public Property StateCode2 As String
    Public Property StateId1 As String
    Public Property StateId2 As String
    Public Property StateWages1 As String
    Public Property StateWages2 As String
    Public Property StateIncome1 As String
    Public Property StateIncome2 As String
    Public Property LocalWages1 As String
    Public Property LocalWages2 As String
    Public Property LocalIncome1 As String
    Public Property LocalIncome2 As String
    Public Property LocalityName1 As String
    Public Property LocalityName2 As String

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormDataW2"

    ''' <summary>
    ''' Of the shared flags only IsVoid is written, with no IsCorrected or AccountNumber key.
    ''' ControlNo, codes, state IDs and locality names go as typed text.
    ''' </summary>
    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {
            {"IsVoid", IsVoid}, {"ControlNo", ControlNo}, {"AmtWages", Amount(Wages)}, {"AmtFedIncomeTWH", Amount(FedTax)},
            {"AmtSSWages", Amount(SsWages)}, {"AmtSSTWH", Amount(SsTax)}, {"AmtMedicareWagesTips", Amount(MedicareWagesTips)},
            {"AmtMedicareTWH", Amount(MedicareTax)}, {"AmtSSTips", Amount(SsTips)}, {"AmtAllocatedTips", Amount(AllocatedTips)},
            {"VerificationCode", VerificationCode}, {"AmtDependentCareBenefits", Amount(DependentCareBenefits)},
            {"AmtNonqualifiedPlans", Amount(NonqualifiedPlans)},
            {"CodeA", CodeA}, {"CodeB", CodeB}, {"CodeC", CodeC}, {"CodeD", CodeD},
            {"AmtA", Amount(AmtA)}, {"AmtB", Amount(AmtB)}, {"AmtC", Amount(AmtC)}, {"AmtD", Amount(AmtD)},
            {"IsStatutoryEmployee", IsStatutoryEmployee}, {"IsRetirementPlan", IsRetirementPlan}, {"IsThirdPartySickPay", IsThirdPartySickPay},
            {"OtherLine1", OtherLine1}, {"OtherAmtLine1", Amount(OtherAmtLine1)}, {"OtherLine2", OtherLine2},
            {"OtherAmtLine2", Amount(OtherAmtLine2)}, {"OtherLine3", OtherLine3}, {"OtherAmtLine3", Amount(OtherAmtLine3)},
            {"StateCode1", StateCode1}, {"StateCode2", StateCode2}, {"StateId1", StateId1}, {"StateId2", StateId2},
            {"AmtStateWages1", Amount(StateWages1)}, {"AmtStateWages2", Amount(StateWages2)},
            {"AmtStateIncome1", Amount(StateIncome1)}, {"AmtStateIncome2", Amount(StateIncome2)},
            {"AmtLocalWages1", Amount(LocalWages1)}, {"AmtLocalWages2", Amount(LocalWages2)},
            {"AmtLocalIncome1", Amount(LocalIncome1)}, {"AmtLocalIncome2", Amount(LocalIncome2)},
            {"LocalityName1", LocalityName1}, {"LocalityName2", LocalityName2}}
    End Function
End Class
