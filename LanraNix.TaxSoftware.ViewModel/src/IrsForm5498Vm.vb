''' <summary>5498 (IRA contribution information): the boxes of the form, saved to IrsFormData5498.</summary>
Public Class IrsForm5498Vm
    Inherits BaseIrsFormVm

    ''' <summary>
    ''' Amount boxes hold typed text; TaxColumns passes each one through Amount on save.
    ''' </summary>
    Public Property AmtIraContributions As String
    Public Property AmtRollover As String
    Public Property AmtRothIraConversion As String
    Public Property AmtRecharacterized As String
    Public Property AmtFairMarket As String
    Public Property AmtLifeInsurance As String
    ''' <summary>
    ''' Box 7's four checkboxes are separate booleans; nothing here keeps only one checked or ties
    ''' them to the amounts in boxes 8 to 10.
    ''' </summary>
    Public Property IsIra As Boolean
    Public Property IsSep As Boolean
    Public Property IsSimple As Boolean
    Public Property IsRothIra As Boolean
    Public Property AmtSep As String
    Public Property AmtSimple As String
    Public Property AmtRothIra As String
    ''' <summary>
    ''' Box 11's flag is saved on its own, and DateRmd and AmtRmd are written whether or not it is
    ''' checked.
    ''' </summary>
    Public Property IsRmd As Boolean
    ''' <summary>Box 12a, the RMD date, as typed (MM/DD/YYYY); "" when none.</summary>
    Public Property DateRmd As String
    Public Property AmtRmd As String
    Public Property AmtPostponed As String
    ''' <summary>Box 13b, the year of the postponed contribution.</summary>
    Public Property YearPostponed As String
    ''' <summary>
    ''' The code boxes (13c, 14b and 15b) go to their columns as typed text.
    ''' </summary>
    Public Property CodePostponed As String
    Public Property AmtRepayments As String
    Public Property CodeRepayments As String
    Public Property AmtAssetFairMarket As String
    Public Property CodeAsset As String

    ''' <summary>The 5498's own instructions (the control opens them).</summary>
    Public ReadOnly Property F5498Instruction As String = "i5498.pdf"

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData5498"

    ''' <summary>
    ''' DateRmd goes through DateOrNull and YearPostponed through WholeOrNull. A four-digit year
    ''' with spaces around it is trimmed and saved as a number, while a year with an apostrophe or a
    ''' range with a slash is not an integer and saves NULL. No FATCA key is written, unlike the
    ''' 1099-R.
    ''' </summary>
    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {
            {"AccountNumber", AccountNumber}, {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected},
            {"AmtIraContributions", Amount(AmtIraContributions)}, {"AmtRollover", Amount(AmtRollover)},
            {"AmtRothIraConversion", Amount(AmtRothIraConversion)}, {"AmtRecharacterized", Amount(AmtRecharacterized)},
            {"AmtFairMarket", Amount(AmtFairMarket)}, {"AmtLifeInsurance", Amount(AmtLifeInsurance)},
            {"IsIRA", IsIra}, {"IsSEP", IsSep}, {"IsSIMPLE", IsSimple}, {"IsRothIRA", IsRothIra},
            {"AmtSEP", Amount(AmtSep)}, {"AmtSIMPLE", Amount(AmtSimple)}, {"AmtRothIRA", Amount(AmtRothIra)},
            {"IsRMD", IsRmd}, {"DateRMD", DateOrNull(DateRmd)}, {"AmtRMD", Amount(AmtRmd)},
            {"AmtPostponed", Amount(AmtPostponed)}, {"YearPostponed", WholeOrNull(YearPostponed)}, {"CodePostponed", CodePostponed},
            {"AmtRepayments", Amount(AmtRepayments)}, {"CodeRepayments", CodeRepayments},
            {"AmtAssetFairMarket", Amount(AmtAssetFairMarket)}, {"CodeAsset", CodeAsset}}
    End Function
End Class
