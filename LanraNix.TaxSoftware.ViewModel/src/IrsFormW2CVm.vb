''' <summary>
''' W-2C (corrected wage and tax statement): one W-2C corrects the boxes of a recipient's W-2 of
''' one year (box c, YearCorrected). Each box has its previously reported value (the saved W-2's,
''' when there is one) and its correct value; the columns of IrsFormDataW2c carry the W-2's
''' names with Reported or Correct after them. Box e marks a corrected SSN or name, boxes f and g
''' hold the previous ones (the previous SSN is stored encrypted, as every tax id).
''' </summary>
Public Class IrsFormW2CVm
    Inherits BaseIrsFormVm

    ''' <summary>
    ''' Box c is saved as typed text (no WholeOrNull here). It is also the year RetrieveReportedW2
    ''' looks up, and there unreadable text becomes year 0.
    ''' </summary>
    Public Property YearCorrected As String
    ''' <summary>
    ''' Box e's flag is saved on its own; PreviousSsn and PreviousName are written whether or not it
    ''' is checked.
    ''' </summary>
    Public Property IsCorrectedSsnName As Boolean
    ''' <summary>
    ''' Plain text while editing. TaxColumns trims it and encrypts it with DataEncryption, and blank
    ''' or whitespace-only text saves NULL rather than an encrypted empty string.
    ''' </summary>
    Public Property PreviousSsn As String
    ''' <summary>
    ''' Box g is saved as typed, not encrypted.
    ''' </summary>
    Public Property PreviousName As String
    ''' <summary>
    ''' Reported amounts hold typed text until TaxColumns passes each one through Amount. The saved
    ''' W-2 row that RetrieveReportedW2 returns carries the same boxes under the W-2's own column
    ''' names.
    ''' </summary>
    Public Property AmtWagesReported As String
    Public Property AmtFedIncomeTWHReported As String
    Public Property AmtSSWagesReported As String
    Public Property AmtSSTWHReported As String
    Public Property AmtMedicareWagesTipsReported As String
    Public Property AmtMedicareTWHReported As String
    Public Property AmtSSTipsReported As String
    Public Property AmtAllocatedTipsReported As String
    Public Property AmtDependentCareBenefitsReported As String
    Public Property AmtNonqualifiedPlansReported As String
    ''' <summary>
    ''' Box 12 a to d: AmtXReported pairs with CodeXReported by letter, as AmtA and CodeA do on the
    ''' W-2.
    ''' </summary>
    Public Property AmtAReported As String
    Public Property AmtBReported As String
    Public Property AmtCReported As String
    Public Property AmtDReported As String
    ''' <summary>
    ''' Box 14's three lines: each amount pairs with the OtherLineNReported label of the same
    ''' number.
    ''' </summary>
    Public Property OtherAmtLine1Reported As String
    Public Property OtherAmtLine2Reported As String
    Public Property OtherAmtLine3Reported As String
    ''' <summary>
    ''' Box 12 codes are saved as typed text, with no check against the code letters.
    ''' </summary>
    Public Property CodeAReported As String
    Public Property CodeBReported As String
    Public Property CodeCReported As String
    Public Property CodeDReported As String
    Public Property OtherLine1Reported As String
    Public Property OtherLine2Reported As String
    Public Property OtherLine3Reported As String
    Public Property LocalityName1Reported As String
    Public Property LocalityName2Reported As String
    ''' <summary>
    ''' Box 13's checkboxes, saved as plain booleans.
    ''' </summary>
    Public Property IsStatutoryEmployeeReported As Boolean
    Public Property IsRetirementPlanReported As Boolean
    Public Property IsThirdPartySickPayReported As Boolean
    ''' <summary>
    ''' First state and local slot. The W-2 keeps this slot's taxes in AmtStateIncome1 and
    ''' AmtLocalIncome1, which pair with AmtStateTax1Reported and AmtLocalTax1Reported here.
    ''' </summary>
    Public Property StateCode1Reported As String
    Public Property StateId1Reported As String
    Public Property AmtStateWages1Reported As String
    Public Property AmtStateTax1Reported As String
    Public Property AmtLocalWages1Reported As String
    Public Property AmtLocalTax1Reported As String
    ''' <summary>
    ''' Second slot, laid out like the first.
    ''' </summary>
    Public Property StateCode2Reported As String
    Public Property StateId2Reported As String
    Public Property AmtStateWages2Reported As String
    Public Property AmtStateTax2Reported As String
    Public Property AmtLocalWages2Reported As String
    Public Property AmtLocalTax2Reported As String
    ''' <summary>
    ''' Correct values mirror the Reported set name for name, so a box added to one half needs its
    ''' twin in the other and both keys in TaxColumns.
    ''' </summary>
    Public Property AmtWagesCorrect As String
    Public Property AmtFedIncomeTWHCorrect As String
    Public Property AmtSSWagesCorrect As String
    Public Property AmtSSTWHCorrect As String
    Public Property AmtMedicareWagesTipsCorrect As String
    Public Property AmtMedicareTWHCorrect As String
    Public Property AmtSSTipsCorrect As String
    Public Property AmtAllocatedTipsCorrect As String
    Public Property AmtDependentCareBenefitsCorrect As String
    Public Property AmtNonqualifiedPlansCorrect As String
    ''' <summary>
    ''' Box 12's corrected amounts and, below, their codes, paired by letter.
    ''' </summary>
    Public Property AmtACorrect As String
    Public Property AmtBCorrect As String
    Public Property AmtCCorrect As String
    Public Property AmtDCorrect As String
    Public Property OtherAmtLine1Correct As String
    Public Property OtherAmtLine2Correct As String
    Public Property OtherAmtLine3Correct As String
    Public Property CodeACorrect As String
    Public Property CodeBCorrect As String
    Public Property CodeCCorrect As String
    Public Property CodeDCorrect As String
    Public Property OtherLine1Correct As String
    Public Property OtherLine2Correct As String
    Public Property OtherLine3Correct As String
    ''' <summary>
    ''' In both halves, locality names and box 14 labels go to their columns as typed text.
    ''' </summary>
    Public Property LocalityName1Correct As String
    Public Property LocalityName2Correct As String
    Public Property IsStatutoryEmployeeCorrect As Boolean
    Public Property IsRetirementPlanCorrect As Boolean
    Public Property IsThirdPartySickPayCorrect As Boolean
    ''' <summary>
    ''' Corrected state and local slots, each with code, ID, wages and taxes, as in the Reported
    ''' half.
    ''' </summary>
    Public Property StateCode1Correct As String
    Public Property StateId1Correct As String
    Public Property AmtStateWages1Correct As String
    Public Property AmtStateTax1Correct As String
    Public Property AmtLocalWages1Correct As String
    Public Property AmtLocalTax1Correct As String
    Public Property StateCode2Correct As String
    Public Property StateId2Correct As String
    Public Property AmtStateWages2Correct As String
    Public Property AmtStateTax2Correct As String
    Public Property AmtLocalWages2Correct As String
    Public Property AmtLocalTax2Correct As String

    ''' <summary>
    ''' The recipient goes to the base; RetrieveReportedW2 still takes its recipient id as an
    ''' argument rather than reading it from here.
    ''' </summary>
    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    ''' <summary>
    ''' Each key that TaxColumns returns names a column of this table.
    ''' </summary>
    Protected Overrides ReadOnly Property TableName As String = "IrsFormDataW2c"

    ''' <summary>The recipient's saved W-2 of the year (no row when there is none): the boxes previously reported.</summary>
    Public Function RetrieveReportedW2(ByVal recipientId As Integer, ByVal year As String) As DataTable
        ' Padded year text is trimmed first. Integer.TryParse leaves taxYear at 0 when the text is
        ' Nothing, blank or not a whole number, so the lookup then runs for year 0 rather than
        ' throwing.
        Dim taxYear As Integer
        Integer.TryParse(If(year, "").Trim(), taxYear)
        ' The @RecipientId and @TaxYear names must match the parameters in the query text from
        ' QueryBuilder.GetW2OfRecipientAndYear, and Tables(0) is the first result set.
        Return DbUtils.ExecuteSqLiteDataset(ConnectionString, QueryBuilder.GetW2OfRecipientAndYear(),
            {New SQLiteParameter("@RecipientId", recipientId), New SQLiteParameter("@TaxYear", taxYear)}).Tables(0)
    End Function

    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        ' Of the shared flags only IsVoid is written, with no IsCorrected or AccountNumber key.
        ' Every Amt property goes through Amount, while codes, state codes and IDs, locality
        ' names, box 14 labels, PreviousName and YearCorrected go as typed text. PreviousSSN is
        ' trimmed before it is encrypted, so padded and unpadded entries encrypt the same text.
        Return New Dictionary(Of String, Object) From {
            {"IsVoid", IsVoid}, {"YearCorrected", YearCorrected}, {"IsCorrectedSsnName", IsCorrectedSsnName},
            {"PreviousSSN", If(String.IsNullOrWhiteSpace(PreviousSsn), Nothing, DataEncryption.Encrypt(PreviousSsn.Trim()))}, {"PreviousName", PreviousName},
            {"AmtWagesReported", Amount(AmtWagesReported)}, {"AmtFedIncomeTWHReported", Amount(AmtFedIncomeTWHReported)},
            {"AmtSSWagesReported", Amount(AmtSSWagesReported)}, {"AmtSSTWHReported", Amount(AmtSSTWHReported)},
            {"AmtMedicareWagesTipsReported", Amount(AmtMedicareWagesTipsReported)},
            {"AmtMedicareTWHReported", Amount(AmtMedicareTWHReported)}, {"AmtSSTipsReported", Amount(AmtSSTipsReported)},
            {"AmtAllocatedTipsReported", Amount(AmtAllocatedTipsReported)},
            {"AmtDependentCareBenefitsReported", Amount(AmtDependentCareBenefitsReported)},
            {"AmtNonqualifiedPlansReported", Amount(AmtNonqualifiedPlansReported)}, {"AmtAReported", Amount(AmtAReported)},
            {"AmtBReported", Amount(AmtBReported)}, {"AmtCReported", Amount(AmtCReported)}, {"AmtDReported", Amount(AmtDReported)},
            {"OtherAmtLine1Reported", Amount(OtherAmtLine1Reported)}, {"OtherAmtLine2Reported", Amount(OtherAmtLine2Reported)},
            {"OtherAmtLine3Reported", Amount(OtherAmtLine3Reported)}, {"CodeAReported", CodeAReported}, {"CodeBReported", CodeBReported},
            {"CodeCReported", CodeCReported}, {"CodeDReported", CodeDReported}, {"OtherLine1Reported", OtherLine1Reported},
            {"OtherLine2Reported", OtherLine2Reported}, {"OtherLine3Reported", OtherLine3Reported},
            {"LocalityName1Reported", LocalityName1Reported}, {"LocalityName2Reported", LocalityName2Reported},
            {"IsStatutoryEmployeeReported", IsStatutoryEmployeeReported}, {"IsRetirementPlanReported", IsRetirementPlanReported},
            {"IsThirdPartySickPayReported", IsThirdPartySickPayReported}, {"StateCode1Reported", StateCode1Reported},
            {"StateId1Reported", StateId1Reported}, {"AmtStateWages1Reported", Amount(AmtStateWages1Reported)},
            {"AmtStateTax1Reported", Amount(AmtStateTax1Reported)}, {"AmtLocalWages1Reported", Amount(AmtLocalWages1Reported)},
            {"AmtLocalTax1Reported", Amount(AmtLocalTax1Reported)}, {"StateCode2Reported", StateCode2Reported},
            {"StateId2Reported", StateId2Reported}, {"AmtStateWages2Reported", Amount(AmtStateWages2Reported)},
            {"AmtStateTax2Reported", Amount(AmtStateTax2Reported)}, {"AmtLocalWages2Reported", Amount(AmtLocalWages2Reported)},
            {"AmtLocalTax2Reported", Amount(AmtLocalTax2Reported)}, {"AmtWagesCorrect", Amount(AmtWagesCorrect)},
            {"AmtFedIncomeTWHCorrect", Amount(AmtFedIncomeTWHCorrect)}, {"AmtSSWagesCorrect", Amount(AmtSSWagesCorrect)},
            {"AmtSSTWHCorrect", Amount(AmtSSTWHCorrect)}, {"AmtMedicareWagesTipsCorrect", Amount(AmtMedicareWagesTipsCorrect)},
            {"AmtMedicareTWHCorrect", Amount(AmtMedicareTWHCorrect)}, {"AmtSSTipsCorrect", Amount(AmtSSTipsCorrect)},
            {"AmtAllocatedTipsCorrect", Amount(AmtAllocatedTipsCorrect)},
            {"AmtDependentCareBenefitsCorrect", Amount(AmtDependentCareBenefitsCorrect)},
            {"AmtNonqualifiedPlansCorrect", Amount(AmtNonqualifiedPlansCorrect)}, {"AmtACorrect", Amount(AmtACorrect)},
            {"AmtBCorrect", Amount(AmtBCorrect)}, {"AmtCCorrect", Amount(AmtCCorrect)}, {"AmtDCorrect", Amount(AmtDCorrect)},
            {"OtherAmtLine1Correct", Amount(OtherAmtLine1Correct)}, {"OtherAmtLine2Correct", Amount(OtherAmtLine2Correct)},
            {"OtherAmtLine3Correct", Amount(OtherAmtLine3Correct)}, {"CodeACorrect", CodeACorrect}, {"CodeBCorrect", CodeBCorrect},
            {"CodeCCorrect", CodeCCorrect}, {"CodeDCorrect", CodeDCorrect}, {"OtherLine1Correct", OtherLine1Correct},
            {"OtherLine2Correct", OtherLine2Correct}, {"OtherLine3Correct", OtherLine3Correct},
            {"LocalityName1Correct", LocalityName1Correct}, {"LocalityName2Correct", LocalityName2Correct},
            {"IsStatutoryEmployeeCorrect", IsStatutoryEmployeeCorrect}, {"IsRetirementPlanCorrect", IsRetirementPlanCorrect},
            {"IsThirdPartySickPayCorrect", IsThirdPartySickPayCorrect}, {"StateCode1Correct", StateCode1Correct},
            {"StateId1Correct", StateId1Correct}, {"AmtStateWages1Correct", Amount(AmtStateWages1Correct)},
            {"AmtStateTax1Correct", Amount(AmtStateTax1Correct)}, {"AmtLocalWages1Correct", Amount(AmtLocalWages1Correct)},
            {"AmtLocalTax1Correct", Amount(AmtLocalTax1Correct)}, {"StateCode2Correct", StateCode2Correct},
            {"StateId2Correct", StateId2Correct}, {"AmtStateWages2Correct", Amount(AmtStateWages2Correct)},
            {"AmtStateTax2Correct", Amount(AmtStateTax2Correct)}, {"AmtLocalWages2Correct", Amount(AmtLocalWages2Correct)},
            {"AmtLocalTax2Correct", Amount(AmtLocalTax2Correct)}}
    End Function
End Class
