''' <summary>1099-LTC (long-term care and accelerated death benefits): the boxes of the form, saved to IrsFormData1099Ltc.</summary>
Public Class IrsForm1099LtcVm
    Inherits BaseIrsFormVm

    ''' <summary>
    ''' Flags are saved unchanged; the amounts and the certified date are converted only in
    ''' TaxColumns.
    ''' </summary>
    Public Property IsQualifiedContract As Boolean
    Public Property AmtGrossBenefits As String
    Public Property AmtDeathBenefits As String
    Public Property IsPerDiem As Boolean
    Public Property IsReimbursed As Boolean
    ''' <summary>
    ''' The insured's identity and address lines are plain text, saved as typed under keys equal to
    ''' their property names.
    ''' </summary>
    Public Property InsuredTaxId As String
    Public Property InsuredName1 As String
    Public Property InsuredName2 As String
    Public Property InsuredAddress1 As String
    Public Property InsuredCity As String
    Public Property InsuredState As String
    Public Property InsuredZip As String
    ''' <summary>
    ''' Two independent flags, each saved under its own key.
    ''' </summary>
    Public Property IsChronically As Boolean
    Public Property IsTerminally As Boolean
    ''' <summary>The date certified, as typed (MM/DD/YYYY); "" when none.</summary>
    Public Property DateCertified As String

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099Ltc"

    ''' <summary>
    ''' Builds the row to save. Only AmtGrossBenefits and AmtDeathBenefits go through Amount, and
    ''' DateCertified goes through DateOrNull; everything else passes unchanged. Unlike the 1099
    ''' forms with state boxes, no inherited state values are added.
    ''' </summary>
    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {
            {"AccountNumber", AccountNumber}, {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected},
            {"IsQualifiedContract", IsQualifiedContract}, {"AmtGrossBenefits", Amount(AmtGrossBenefits)},
            {"AmtDeathBenefits", Amount(AmtDeathBenefits)}, {"IsPerDiem", IsPerDiem}, {"IsReimbursed", IsReimbursed},
            {"InsuredTaxId", InsuredTaxId}, {"InsuredName1", InsuredName1}, {"InsuredName2", InsuredName2},
            {"InsuredAddress1", InsuredAddress1}, {"InsuredCity", InsuredCity}, {"InsuredState", InsuredState},
            {"InsuredZip", InsuredZip}, {"IsChronically", IsChronically}, {"IsTerminally", IsTerminally},
            {"DateCertified", DateOrNull(DateCertified)}}
    End Function
End Class
