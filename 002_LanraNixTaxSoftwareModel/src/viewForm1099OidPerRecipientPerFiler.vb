''' <summary>
''' Holds one flat record of values with no behavior of its own: Long and String identifiers, name
''' and address text, Boolean flags, and nullable Decimal amounts. Every member is an
''' auto-implemented property, so any code can read or set each one independently, and nothing here
''' checks that the values agree with each other.
''' </summary>
Public Class viewForm1099OidPerRecipientPerFiler

    ''' <summary>
    ''' COMPFEDID and PERSID are Long and start at 0 on a new instance, while FEDERALID is a String
    ''' and starts as Nothing.
    ''' </summary>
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
    Public Property IsFATCA As Boolean
    Public Property IsSecondNoticed As Boolean

    ''' <summary>
    ''' The amounts are Nullable(Of Decimal), so Nothing marks a missing value apart from an
    ''' explicit 0, and callers that sum or format them must handle HasValue being False.
    ''' </summary>
    Public Property OriginalIssue As Nullable(Of Decimal)
    Public Property PeriodicInterest As Nullable(Of Decimal)
    Public Property Penalty As Nullable(Of Decimal)
    Public Property FederalTax As Nullable(Of Decimal)
    Public Property MaketDiscount As Nullable(Of Decimal)
    Public Property Acquisition As Nullable(Of Decimal)
    Public Property Description1 As String
    Public Property Description2 As String
    Public Property UsTreasury As Nullable(Of Decimal)
    Public Property Expenses As Nullable(Of Decimal)
    Public Property BondPremium As Nullable(Of Decimal)
    Public Property ExemptOID As Nullable(Of Decimal)
    ''' <summary>
    ''' The members ending in 1 form one state group and those ending in 2 a second, matched only by
    ''' suffix, so callers must keep both slots in step.
    ''' </summary>
    Public Property State1 As String
    Public Property State2 As String
    Public Property StateIDNo1 As String
    Public Property StateIDNo2 As String
    Public Property StateTaxWithheld1 As Nullable(Of Decimal)
    Public Property StateTaxWithheld2 As Nullable(Of Decimal)
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
End Class
