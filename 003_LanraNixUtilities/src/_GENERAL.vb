Public Module _GENERAL

    ' Returns the alphabet letter that corresponds to the number passed into it.
    ' (therefore GetLetter(0) will return "A", GetLetter(1) will return "B", etc.)
    Public Function GetLetter(ByVal i As Integer) As String

        ' Each band of 26 adds a leading letter: 26 gives "AA", 52 gives "BA", 207 gives "GZ".
        Dim sRet As String = ChrW(65 + i)

        If i > 181 Then
            sRet = "G" & ChrW(-117 + i)
        ElseIf i > 155 Then
            sRet = "F" & ChrW(-91 + i)
        ElseIf i > 129 Then
            sRet = "E" & ChrW(-65 + i)
        ElseIf i > 103 Then
            sRet = "D" & ChrW(-39 + i)
        ElseIf i > 77 Then
            sRet = "C" & ChrW(-13 + i)
        ElseIf i > 51 Then
            sRet = "B" & ChrW(13 + i)
        ElseIf i > 25 Then
            sRet = "A" & ChrW(39 + i)
        End If

        Return sRet

    End Function

End Module
