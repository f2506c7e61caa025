' Stand-in for the partner e-file service's answer to an upload (WCF, not reachable here).
''' <summary>Answer of <see cref="EfileServiceClient.UploadForms"/>.</summary>
Public Class UploadFormsResponse
    Public Property Successful As Boolean
    Public Property Message As String
End Class
