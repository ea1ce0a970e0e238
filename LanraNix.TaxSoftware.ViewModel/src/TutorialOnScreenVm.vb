''' <summary>
''' The on-screen tutorial: whether it is shown (Preparer.hasTutorials; not set means shown) and
''' the support and how-to links, which come from the program's settings.
''' </summary>
Public Class TutorialOnScreenVm
    Inherits BaseVm

    Public Function CheckTutorial() As Boolean
        Dim shown = DbUtils.ExecuteSqLiteScalar(ConnectionString, "SELECT hasTutorials FROM Preparer ORDER BY Id LIMIT 1;")
        Return shown Is Nothing OrElse IsDBNull(shown) OrElse CBool(shown)
    End Function

    Public ReadOnly Property SupportSite As String = ConfigurationManager.AppSettings("SupportSite")
    Public ReadOnly Property HowToUseAca As String = ConfigurationManager.AppSettings("HowToUseAca")
    Public ReadOnly Property HowToUseSoftware As String = ConfigurationManager.AppSettings("HowToUseSoftware")
    Public ReadOnly Property CreateEmployee As String = ConfigurationManager.AppSettings("CreateEmployee")
    Public ReadOnly Property CreateRecipient As String = ConfigurationManager.AppSettings("CreateRecipient")
End Class
