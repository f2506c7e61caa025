''' <summary>
''' Page 1 of the e-file account wizard (CreateAcount).
''' </summary>
Public Class CreateAccountStep1
End Class
