''' <summary>
''' Carries one flat record of values with no behaviour: filer fields (P_NAME, FEDERALID, the
''' P_ADDRLN lines, FilerCity, Phone), recipient fields (the R_ names, R_SSN, the Rec address
''' fields), wager details, and state and local amounts. Every member is an auto-implemented
''' property with no validation, so callers may fill them in any order. The money amounts are
''' nullable Decimal, so an unset amount stays Nothing rather than becoming zero. The Long IDs
''' default to 0 and the Boolean flags, including IsVoid and IsCorrected, default to False.
''' </summary>
Public Class viewFormW2gPerRecipientPerFiler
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
    Public Property ReportWinnings As Decimal?
    Public Property WagerType As String
    Public Property FederalTax As Decimal?
    Public Property TransactionName As String
    Public Property RaceName As String
    Public Property WagerWinnings As Decimal?
    Public Property CashierNumber As String
    Public Property WindowNumber As String
    Public Property FirstId As String
    Public Property SecondId As String
    Public Property StateName As String
    Public Property StateId As String
    Public Property StateWinnings As Decimal?
    Public Property StateTaxWithheld As Decimal?
    Public Property LocalWinnings As Decimal?
    Public Property LocalTaxWithheld As Decimal?
    Public Property LocalName As String
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
End Class
