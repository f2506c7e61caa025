''' <summary>
''' Holds one flat row that pairs a filer's details (name, federal ID, address, phone) with one
''' recipient's details (name parts, SSN, address, account), the reported share figures and void and
''' corrected flags. The class has no behavior: a query or mapper fills its auto-properties and a
''' consumer reads them.
''' </summary>
Public Class viewForm1099CapPerRecipientPerFiler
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
    ''' These are nullable, so an unset amount or share count reads as Nothing rather than zero, and
    ''' callers check HasValue before using it.
    ''' </summary>
    Public Property AmtAggregate As Decimal?
    Public Property NumberOfShares As Integer?
    Public Property StockClass As String
    Public Property Desc1 As String
    Public Property Desc2 As String
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
End Class
