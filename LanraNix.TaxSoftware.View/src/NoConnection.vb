''' <summary>Tells that registering needs an internet connection (FrmRegistration's Register Now).</summary>
Public Class NoConnection
End Class
