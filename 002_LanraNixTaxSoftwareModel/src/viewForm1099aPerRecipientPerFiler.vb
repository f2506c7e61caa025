''' <summary>
''' Carries one flat record that pairs a filer with a recipient and the recipient's 1099-A amounts
''' and description lines. It has no methods, only auto-implemented properties that can be set and
''' read in any order. Balance and FairMarket are Nullable, so a missing amount stays distinct from
''' zero. Liabilities, IsVoid, IsCorrected and FINISHED are plain Booleans that default to False.
''' The three description strings stay Nothing until they are assigned.
''' </summary>
Public Class viewForm1099aPerRecipientPerFiler

#Region "Properties"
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

    '// >>Form1099-A Properties
    Public Property Balance As Nullable(Of Decimal)
    Public Property FairMarket As Nullable(Of Decimal)
    Public Property Liabilities As Boolean
    Public Property Desc1 As String
    Public Property Desc2 As String
    Public Property Desc3 As String
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
#End Region


End Class
