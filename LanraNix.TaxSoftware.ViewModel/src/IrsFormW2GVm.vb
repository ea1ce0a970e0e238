Imports System.Globalization

''' <summary>W-2G (certain gambling winnings): the boxes of one winner's form, saved to IrsFormDataW2G.</summary>
Public Class IrsFormW2GVm
    Inherits BaseIrsFormVm

    Public Property AmtReportWinnings As String
    ''' <summary>Box 2 as typed, MM/DD/YYYY.</summary>
    Public Property DateWon As String
    ''' <summary>Box 3, the wager type's position in the list (W2GBox3CodesEnum).</summary>
    Public Property WagerType As String
    Public Property AmtFederalTax As String
    Public Property TransactionName As String
    Public Property RaceName As String
    Public Property AmtWagerWinnings As String
    Public Property CashierNumber As String
    ''' <summary>The winner's TIN shown in box 11; it is the recipient's and is not saved with the form.</summary>
    Public Property WindowTaxId As String
    Public Property WindowNumber As String
    Public Property FirstId As String
    Public Property SecondId As String
    ''' <summary>Box 13, the state code.</summary>
    Public Property StateName As String
    Public Property StateId As String
    Public Property StateWinnings As String
    Public Property StateTaxWithheld As String
    Public Property LocalWinnings As String
    Public Property LocalTaxWithheld As String
    Public Property LocalName As String

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormDataW2G"

    ''' <summary>Box 2's date, or Nothing when it is blank or not a MM/DD/YYYY date.</summary>
    Public Function DateWonValue() As Date?
        Dim value As Date
        If Date.TryParseExact(If(DateWon, "").Trim(), {"MM/dd/yyyy", "M/d/yyyy"}, CultureInfo.InvariantCulture, DateTimeStyles.None, value) Then Return value
        Return Nothing
    End Function

    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Dim won = DateWonValue()
        Return New Dictionary(Of String, Object) From {
            {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected}, {"AmtReportWinnings", Amount(AmtReportWinnings)},
            {"DateWon", If(won.HasValue, CObj(won.Value), Nothing)}, {"WagerType", WagerType},
            {"AmtFederalTax", Amount(AmtFederalTax)}, {"TransactionName", TransactionName}, {"RaceName", RaceName},
            {"AmtWagerWinnings", Amount(AmtWagerWinnings)}, {"CashierNumber", CashierNumber}, {"WindowNumber", WindowNumber},
            {"FirstId", FirstId}, {"SecondId", SecondId}, {"StateName", StateName}, {"StateId", StateId},
            {"StateWinnings", Amount(StateWinnings)}, {"StateTaxWithheld", Amount(StateTaxWithheld)},
            {"LocalWinnings", Amount(LocalWinnings)}, {"LocalTaxWithheld", Amount(LocalTaxWithheld)}, {"LocalName", LocalName}}
    End Function
End Class
