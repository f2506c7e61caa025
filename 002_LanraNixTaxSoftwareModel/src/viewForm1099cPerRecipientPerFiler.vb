' Holds one flattened record with the filer columns, the recipient columns and the debt amounts
' for a single form. It has no logic, only auto-implemented properties that callers fill and read.
' Because the class is Partial, another file can add members to it without editing this one.
Imports System

Partial Public Class viewForm1099cPerRecipientPerFiler

    Public Property COMPFEDID As Long
    Public Property P_NAME As String
    Public Property R_SSN As String
    Public Property R_NAME2 As String
    Public Property R_FNAME As String
    ''' <summary>
    ''' This is a plain Boolean, not a nullable one, so when it is never set it reads False and
    ''' cannot show that a value is missing.
    ''' </summary>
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
    ''' A Nullable amount keeps a missing value (Nothing) apart from zero. Reading .Value when it is
    ''' empty throws InvalidOperationException, so check HasValue or call GetValueOrDefault first.
    ''' </summary>
    Public Property AmtDebt As Nullable(Of Decimal)
    Public Property Interest As Nullable(Of Decimal)
    Public Property Description1 As String
    Public Property Description2 As String
    Public Property IsLiable As Boolean
    Public Property EventCode As String
    Public Property Market As Nullable(Of Decimal)
    ''' <summary>
    ''' IsVoid and IsCorrected are independent flags, and nothing in this class stops both from
    ''' being True.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean

End Class
