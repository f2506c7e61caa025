''' <summary>
''' Page 3 of the e-file account wizard (CreateAcount).
''' </summary>
Public Class CreateAccountStep3
End Class
