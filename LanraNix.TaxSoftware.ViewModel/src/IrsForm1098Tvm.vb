''' <summary>1098-T (tuition statement): the boxes of the form, saved to IrsFormData1098T.</summary>
Public Class IrsForm1098Tvm
    Inherits BaseIrsFormVm

    ''' <summary>
    ''' Values are kept as typed strings; TaxColumns passes each amount through Amount when saving.
    ''' </summary>
    Public Property AmtQualifiledReceived As String
    Public Property AmtAdjustmentsYear As String
    Public Property AmtScholarships As String
    Public Property AmtInsrefund As String
    Public Property AmtAdjustCsholarships As String
    Public Property IsGraduate As Boolean
    Public Property IsBegininJanuary As Boolean
    Public Property IsHalfTime As Boolean
    Public Property IsSolicitedTin As Boolean

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1098T"

    ''' <summary>
    ''' Keys differ from the property names, so renaming a property leaves its key alone:
    ''' IsBegininJanuary is saved as "IsAcademicPeriod", AmtQualifiledReceived as "AmtTuition",
    ''' AmtScholarships as "AmtGrants" and AmtAdjustCsholarships as "AmtAdjustPriorYear".
    ''' AccountNumber, IsVoid and IsCorrected are inherited, and this form adds no state columns. A
    ''' key listed twice would make the initializer throw when the dictionary is built.
    ''' </summary>
    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {
            {"AccountNumber", AccountNumber}, {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected},
            {"IsSolicitedTIN", IsSolicitedTin}, {"IsGraduate", IsGraduate}, {"IsAcademicPeriod", IsBegininJanuary},
            {"IsHalfTime", IsHalfTime}, {"AmtTuition", Amount(AmtQualifiledReceived)},
            {"AmtAdjustments", Amount(AmtAdjustmentsYear)}, {"AmtGrants", Amount(AmtScholarships)},
            {"AmtRefund", Amount(AmtInsrefund)}, {"AmtAdjustPriorYear", Amount(AmtAdjustCsholarships)}}
    End Function
End Class
