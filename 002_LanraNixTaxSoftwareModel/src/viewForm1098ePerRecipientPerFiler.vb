''' <summary>
''' Holds one flat row of filer, recipient, interest and status values as auto-implemented
''' properties with no behaviour. Its members largely mirror viewForm1098PerRecipientPerFiler but
''' drop the nullable amount fields after INTEREST.
''' </summary>
Public Class viewForm1098ePerRecipientPerFiler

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
    ''' <summary>
    ''' Nullable, so a missing amount (Nothing) differs from 0; read HasValue first.
    ''' </summary>
    Public Property INTEREST As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Non-nullable Boolean, so unset means False rather than unknown.
    ''' </summary>
    Public Property FeeIncluded As Boolean
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
End Class
