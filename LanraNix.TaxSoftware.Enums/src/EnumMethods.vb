' Builds an uppercase form name from an IrsFormType member's name, after dropping its first two
' characters.
#Region "Imports directives"
#End Region

Public Module EnumMethods

    Public Function GetFormName(ByVal IrsForm As IrsFormType)
        Return IrsForm.ToString.Substring(2).ToUpper
    End Function
End Module
