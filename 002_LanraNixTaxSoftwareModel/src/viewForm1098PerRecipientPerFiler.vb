''' <summary>
''' Holds one flat row of filer, recipient, amount and status values as auto-implemented properties
''' with no logic, validation or links between them. Whatever fills or reads an instance must keep
''' the fields consistent itself. Strings start as Nothing, Long values as 0 and Booleans as False
''' until assigned.
''' </summary>
Public Class viewForm1098PerRecipientPerFiler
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
    ''' Amounts are nullable, so Nothing (no value) stays distinct from an explicit 0; callers must
    ''' check HasValue before reading Value.
    ''' </summary>
    Public Property INTEREST As System.Nullable(Of Decimal)
    Public Property OutstandingMortgage As System.Nullable(Of Decimal)
    Public Property OVERPAID As System.Nullable(Of Decimal)
    Public Property INSURANCE As System.Nullable(Of Decimal)
    Public Property POINTPAID As System.Nullable(Of Decimal)
    ''' <summary>
    ''' Tri-state flag: True, False, or Nothing when no value was supplied.
    ''' </summary>
    Public Property SameAddress As System.Nullable(Of Boolean)
    Public Property PropertyAddress1 As String
    Public Property PropertyAddress2 As String
    Public Property PropertyAddress3 As String
    Public Property DESC1 As String
    Public Property DESC2 As String
    Public Property DESC3 As String
    Public Property DESC4 As String
    Public Property NUMBERMORTGAGE As System.Nullable(Of Integer)
    Public Property Other1 As String
    Public Property Other2 As String
    ''' <summary>
    ''' IsVoid and IsCorrected are plain Booleans, so a new instance reads as neither until set.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
End Class
