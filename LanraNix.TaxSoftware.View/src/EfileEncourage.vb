''' <summary>Asks, before Copy A is printed, whether the forms will be e-filed instead: OK means "don't print".</summary>
Public Class EfileEncourage
End Class
