''' <summary>
''' The user guides beside the program, by edition as the print window's Help button and the Help
''' menu pick them (ACA; Accubooks; the others), from the program's settings.
''' </summary>
Partial Public Class MdiHostVm

    Public ReadOnly Property HelpFileAca As String
        Get
            Return ConfigurationManager.AppSettings("HelpFileAca")
        End Get
    End Property

    Public ReadOnly Property Helpfile As String
        Get
            Return ConfigurationManager.AppSettings("HelpFile")
        End Get
    End Property

    Public ReadOnly Property HelpfileTfp As String
        Get
            Return ConfigurationManager.AppSettings("HelpFileTfp")
        End Get
    End Property
End Class
