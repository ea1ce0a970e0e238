' Names the database update script and its folder, which is the Database subfolder of the
' application base directory.
#Region "Imports directives"
#End Region

Public Class ConstantString
    Public Shared ReadOnly UpdateScriptFilePath As String = AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "Database\"
    Public Shared ReadOnly UpdateScriptFileName As String = "UpdateScript.sql"
End Class
