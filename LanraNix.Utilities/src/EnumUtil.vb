Imports System.ComponentModel

''' <summary>
''' Reads the Description attribute that labels each enum member, one by one or as a list
''' for combo boxes (DisplayMember "Value", ValueMember "Key").
''' </summary>
Public Module EnumUtil

    Public Function GetEnumDescription(ByVal value As [Enum]) As String
        Dim field = value.GetType().GetField(value.ToString())
        If field Is Nothing Then Return value.ToString()
        Dim attr = CType(Attribute.GetCustomAttribute(field, GetType(DescriptionAttribute)), DescriptionAttribute)
        Return If(attr Is Nothing, value.ToString(), attr.Description)
    End Function

    Public Function GetListEnumDescriptions(Of T)() As List(Of KeyValuePair(Of T, String))
        Return [Enum].GetValues(GetType(T)).Cast(Of T)().
            Select(Function(v) New KeyValuePair(Of T, String)(v, GetEnumDescription(CType(CObj(v), [Enum])))).ToList()
    End Function
End Module
