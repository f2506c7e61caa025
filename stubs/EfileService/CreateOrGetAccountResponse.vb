' Stand-in for the partner e-file service's data contract CreateOrGetAccountResponse (WCF, not reachable here).
''' <summary>Answer of <see cref="EfileServiceClient.GetCreateOrGetAccountResponse"/>.</summary>
Public Class CreateOrGetAccountResponse
    Public Property AccountAlreadyExists As Boolean
    Public Property CorrectPassword As Boolean
    Public Property UserId As Integer
    ''' <summary>Query-string fragment "Token=..." for the site's LoginAs page.</summary>
    Public Property TokenPair As String
    Public Property PasswordResetLink As String
    Public Property FreeFilingCredits As Integer
    Public Property AccountCreated As Boolean
    Public Property Successful As Boolean
End Class
