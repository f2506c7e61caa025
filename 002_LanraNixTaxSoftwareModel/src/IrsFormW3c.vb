''' <summary>
''' Holds one record of reported-versus-corrected values for a filer as plain properties with no
''' behavior. FilerId is its only link to other data. The nullable members can be left absent
''' instead of taking a default.
''' </summary>
Public Class IrsFormW3c
    Public Property Id As Long
    Public Property FilerId As Integer
    Public Property IsSickPay As Boolean?
    Public Property YearCorrected As Integer
    Public Property EinCorrected As String
    Public Property StateCodeReported As String
    Public Property EstablishmentReported As String
    Public Property EstablishmentCorrected As String
    Public Property StateIdReported As String
    Public Property Explanation1 As String
    Public Property Explanation2 As String
    Public Property IsYes As Boolean
    Public Property IsNo As Boolean
    Public Property ReturnDate As Date?
    Public Property EmployerFaxNum As String
    Public Property FILING As String
    ''' <summary>
    ''' The reported and correct amounts are separate nullable fields, so Nothing means not entered,
    ''' which differs from zero.
    ''' </summary>
    Public Property AmtThirdPartyIncomeTaxReported As Decimal?
    Public Property AmtThirdPartyIncomeTaxCorrect As Decimal?
    Public Property OfficeOnly As String
End Class
