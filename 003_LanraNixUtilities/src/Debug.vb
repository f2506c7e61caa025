' Appends a tab-separated date, time and message line to error.log in the application base
' directory when a condition is false, and returns the condition unchanged.
Imports System.IO

Public Module Debug
    Public Function Assert(ByRef Condition As Boolean, ByRef Message As String, Optional ByRef HelpFile As Object = Nothing, Optional ByRef Context As Object = Nothing) As Boolean
        If Condition = False Then
            Dim Msg As String = DateString & vbTab & TimeString & vbTab & Message
            Dim logPath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "error.log")

            Dim Free As Short
            ' FreeFile picks an unused file number, and closing it after the single write frees it
            ' for reuse.
            Free = FreeFile()
            FileOpen(Free, logPath, OpenMode.Append)
            PrintLine(Free, Msg)
            FileClose(Free)
        End If
        Return Condition
    End Function
End Module
