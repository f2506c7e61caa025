''' <summary>
''' Page 2 of the e-file account wizard (CreateAcount).
''' </summary>
Public Class CreateAccountStep2
End Class
