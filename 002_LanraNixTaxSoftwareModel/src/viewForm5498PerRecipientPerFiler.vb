''' <summary>
''' Holds one flat row of filer-side and recipient-side fields, like the ESA row, plus a wider set
''' of optional amounts, Boolean flags and code strings, all as plain auto-properties with no
''' checks.
''' </summary>
Public Class viewForm5498PerRecipientPerFiler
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
    ''' Each Nullable(Of Decimal) amount keeps Nothing (no value) separate from 0, so totals must
    ''' handle missing values explicitly.
    ''' </summary>
    Public Property IraContributions As Nullable(Of Decimal)
    Public Property Rollover As Nullable(Of Decimal)
    Public Property RothIraConversion As Nullable(Of Decimal)
    Public Property Recharacterized As Nullable(Of Decimal)
    Public Property FairMarket As Nullable(Of Decimal)
    Public Property LifeInsurance As Nullable(Of Decimal)
    ''' <summary>
    ''' These four flags are independent Booleans defaulting to False; nothing here keeps them
    ''' exclusive or ties them to the matching Amt properties.
    ''' </summary>
    Public Property IsIRA As Boolean
    Public Property IsSEP As Boolean
    Public Property IsSIMPLE As Boolean
    Public Property IsRothIRA As Boolean
    Public Property AmtSEP As Nullable(Of Decimal)
    Public Property AmtSIMPLE As Nullable(Of Decimal)
    Public Property AmtRothIRA As Nullable(Of Decimal)
    Public Property IsRMD As Boolean
    Public Property AmtRMD As Nullable(Of Decimal)
    Public Property Postponed As Nullable(Of Decimal)
    ''' <summary>
    ''' An unset year stays Nothing rather than 0.
    ''' </summary>
    Public Property YearPostponed As Nullable(Of Integer)
    Public Property CodePostponed As String
    Public Property Repayments As Nullable(Of Decimal)
    Public Property CodeRepayments As String
    Public Property AssetFairMarket As Nullable(Of Decimal)
    Public Property CodeAsset As String
    ''' <summary>
    ''' IsVoid and IsCorrected are separate flags, so both may be True at once unless a caller
    ''' prevents it.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean

End Class
