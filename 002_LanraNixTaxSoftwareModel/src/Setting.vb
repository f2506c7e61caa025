''' <summary>
''' Stores one software title's settings; SoftwareId is nullable and may hold no value.
''' </summary>
Public Class Setting
    Public Property Id() As Long
    Public Property SoftwareId() As Integer?
    Public Property SoftwareTitle() As String
    Public Property PriorVersion_DirectoryName() As String
    Public Property Status() As String

End Class
