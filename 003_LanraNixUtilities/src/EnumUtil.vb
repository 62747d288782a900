Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' Texts of enum members from their [Description] attribute; a member without one gives its name.
''' Aliases (members sharing a value) share the first description found among them.
''' </summary>
Public Module EnumUtil

    Public Function GetEnumDescription(value As [Enum]) As String
        For Each field In value.GetType().GetFields(BindingFlags.Public Or BindingFlags.Static)
            If field.GetValue(Nothing).Equals(value) Then
                Dim attribute = field.GetCustomAttribute(Of DescriptionAttribute)()
                If attribute IsNot Nothing Then Return attribute.Description
            End If
        Next
        Return value.ToString()
    End Function

    ''' <summary>One (value, description) pair per distinct value, for Key/Value list binding.</summary>
    Public Function GetListEnumDescriptions(Of T As Structure)() As List(Of KeyValuePair(Of T, String))
        Return [Enum].GetValues(GetType(T)).Cast(Of T)().Distinct().
            Select(Function(v) New KeyValuePair(Of T, String)(v, GetEnumDescription(CType(CObj(v), [Enum])))).ToList()
    End Function

End Module
