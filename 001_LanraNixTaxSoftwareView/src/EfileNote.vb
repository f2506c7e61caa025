''' <summary>
''' Side note shown next to the e-file screen.
''' </summary>
Public Class EfileNote
End Class
