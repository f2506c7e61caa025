''' <summary>
''' Carries one record of filer-side and recipient-side name, address, ID and account fields as
''' auto-implemented properties with no logic or validation; the five amounts are Nullable(Of
''' Decimal), so an unset amount stays Nothing instead of reading as zero, while the Boolean flags
''' start as False and are set independently, with nothing here stopping several of them from being
''' True at once.
''' </summary>
Public Class viewForm5498SaPerRecipientPerFiler

    Public Property COMPFEDID As Long
    Public Property P_NAME As String
    Public Property R_SSN As String
    Public Property R_NAME2 As String
    Public Property R_FNAME As String
    Public Property FINISHED As Boolean
    Public Property P_NAME2 As String
    Public Property Location As String
    Public Property FEDERALID As String
    Public Property P_ADDRLN1 As String
    Public Property P_ADDRLN2 As String
    Public Property FilerCity As String
    Public Property FilerState As String
    Public Property Phone As String
    Public Property R_LNAME As String
    Public Property PERSID As Long
    Public Property RecAddress1 As String
    Public Property RecAddress2 As String
    Public Property RecCity As String
    Public Property RecState As String
    Public Property R_MNAME As String
    Public Property R_SUFFIX As String
    Public Property ID_CLIENT As String
    Public Property ACCT_NO As String
    Public Property TotalContributions As Decimal?
    Public Property ContributionCurrentYear As Decimal?
    Public Property ContributionNextYear As Decimal?
    Public Property Rollover As Decimal?
    Public Property FairMarket As Decimal?
    Public Property IsHSA As Boolean
    Public Property IsArcherMSA As Boolean
    Public Property IsMaMSA As Boolean
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean

End Class
