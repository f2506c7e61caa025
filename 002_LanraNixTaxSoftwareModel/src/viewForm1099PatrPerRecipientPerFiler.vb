''' <summary>
''' Holds one flat record with no behavior: identifiers, name and address strings, Boolean flags and
''' nullable Decimal amounts. All of them are auto-implemented properties that are read and written
''' independently, with no checks between them.
''' </summary>
Public Class viewForm1099PatrPerRecipientPerFiler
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
    Public Property IsSecondNoticed As Boolean

    ''' <summary>
    ''' Each amount is Nullable(Of Decimal) and starts as Nothing on a new instance, so a value that
    ''' was never supplied stays distinct from an explicit 0.
    ''' </summary>
    Public Property Patronage As Nullable(Of Decimal)
    Public Property NonPatronage As Nullable(Of Decimal)
    Public Property PerUnit As Nullable(Of Decimal)
    Public Property FederalTax As Nullable(Of Decimal)
    Public Property Redemption As Nullable(Of Decimal)
    Public Property Domestic As Nullable(Of Decimal)
    Public Property Investment As Nullable(Of Decimal)
    Public Property WorkCredit As Nullable(Of Decimal)
    Public Property Adjustment As Nullable(Of Decimal)
    Public Property OtherCredits As Nullable(Of Decimal)
    ''' <summary>
    ''' OtherDesc is the only String among the amount properties, and nothing here ties it to
    ''' OtherCredits or to any other amount.
    ''' </summary>
    Public Property OtherDesc As String
    ''' <summary>
    ''' IsVoid and IsCorrected are independent Booleans that start as False, and no code here
    ''' prevents both from being True at once.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
End Class
