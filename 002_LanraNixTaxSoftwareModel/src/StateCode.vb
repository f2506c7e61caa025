''' <summary>
''' Stores a state code and state ID; FilerID is nullable, so it may be unset.
''' </summary>
Public Class StateCode
    Public Property Id() As Long
    Public Property StateCode1() As String
    Public Property StateID() As String
    Public Property FilerID() As Integer?

End Class
