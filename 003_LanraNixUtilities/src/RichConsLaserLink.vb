''' <summary>
''' Shared module-wide state: a user name, a string value and two Int16 values.
''' </summary>
Public Module RichConsLaserLink
    Public strUserName As String
    Public strVariable As String
    Public intLicenseCount As Int16
    Public AppType As Int16
End Module
