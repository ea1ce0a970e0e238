''' <summary>Set once a prior year's data has been rolled over, so the screens read the payers again.</summary>
Partial Public Class BaseVm
    Public Shared Property BRollover As Boolean
End Class
