' Holds one flat record made only of auto-implemented properties: identifiers, names, addresses,
' amounts and flags. This part of the partial class has no logic or validation, so keeping the
' fields consistent is up to whatever fills or reads it.
Imports System

Partial Public Class viewForm1099qPerRecipientPerFiler
    ''' <summary>
    ''' Long keys such as this and PERSID default to 0, so an unassigned record cannot be told apart
    ''' from one whose key is 0.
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
    ''' <summary>
    ''' These Nullable amounts keep a missing value as Nothing instead of 0D. Check HasValue before
    ''' doing arithmetic, because adding Nothing to 5D yields Nothing.
    ''' </summary>
    Public Property GrossDistribution As Nullable(Of Decimal)
    Public Property Earnings As Nullable(Of Decimal)
    Public Property Basis As Nullable(Of Decimal)
    ''' <summary>
    ''' These flags are plain Boolean, so an unset flag reads as False. Nothing here stops several
    ''' of them from being True together.
    ''' </summary>
    Public Property IsTrustee As Boolean
    Public Property IsPrivate As Boolean
    Public Property IsState As Boolean
    Public Property IsCoverdell As Boolean
    Public Property IsBeneficiary As Boolean
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property FairMarket As Nullable(Of Decimal)
    Public Property DistribCode As String
End Class
