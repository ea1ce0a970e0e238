''' <summary>The phone number of a payer or a recipient (BusinessEntity.Phone).</summary>
Public Class PhoneNumberVm
    Public Property Number As String = ""
End Class
