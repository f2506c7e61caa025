Imports System.ComponentModel
Imports System.Reflection

Public Module EnumUtil

    ''' <summary>
    ''' Returns the enum value from the ' Description ' attribute.
    ''' the <see cref="DescriptionAttribute"/> is "Description" property
    ''' If the <see cref="DescriptionAttribute"/> does not exist, returns the <see cref="Enum.ToString()"/> value.
    ''' Usage: Dim s as String = GetEnumDescription(Punctuation.Hyphen) ' returns "-";
    ''' </summary>
    ''' <param name="e"></param>
    ''' <returns></returns>
    Public Function GetEnumDescription(e As [Enum]) As String
        ' Reads the DescriptionAttribute from the enum field named after the value. Without
        ' the attribute, the constant name is returned, so a value named Hyphen with no
        ' attribute gives "Hyphen".
        Dim _enumType As Type = e.GetType()
        Dim desc As DescriptionAttribute = CType(_enumType.GetField([Enum].GetName(_enumType, e)).GetCustomAttribute(GetType(DescriptionAttribute)), DescriptionAttribute)

        If desc IsNot Nothing Then
            Return desc.Description
        End If
        Return e.ToString()
    End Function

    ''' <summary>
    ''' Usage List(Of KeyValuePair(Of Punctuation, String) lst = GetListEnumDescriptions(Of Punctuation);
    ''' </summary>
    ''' <typeparam name="EType"></typeparam>
    ''' <returns></returns>
    Public Function GetListEnumDescriptions(Of EType)() As List(Of KeyValuePair(Of [Enum], String))
        Dim i As Integer = 0
        ' EType must be an enum type; Enum.GetValues throws ArgumentException for any other
        ' type.
        Dim Values As Array = [Enum].GetValues(GetType(EType))

        Dim result = New List(Of KeyValuePair(Of [Enum], String))()

        ' Entries follow Enum.GetValues order, which is sorted by underlying value, not
        ' declaration order.
        For Each enu As [Enum] In Values
            result.Add(New KeyValuePair(Of [Enum], String)(enu, GetEnumDescription(enu)))
            i += 1
        Next enu
        Return result
    End Function
End Module
