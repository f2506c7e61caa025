''' <summary>
''' Holds one flat row of filer-side and recipient-side fields plus two optional amounts, with no
''' logic of its own; callers set and read the auto-implemented properties directly, so any rule
''' about valid values lives elsewhere.
''' </summary>
Public Class viewForm5498EsaPerRecipientPerFiler
    Public Property COMPFEDID As Int64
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
    Public Property PERSID As Int64
    Public Property RecAddress1 As String
    Public Property RecAddress2 As String
    Public Property RecCity As String
    Public Property RecState As String
    Public Property R_MNAME As String
    Public Property R_SUFFIX As String
    Public Property ID_CLIENT As String
    Public Property ACCT_NO As String
    ''' <summary>
    ''' Nullable(Of Decimal) lets Nothing mark an absent amount apart from 0; use HasValue or
    ''' GetValueOrDefault before arithmetic.
    ''' </summary>
    Public Property AmtESA As Nullable(Of Decimal)
    Public Property Rollover As Nullable(Of Decimal)
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
End Class
