' Holds one flattened record with the filer columns, the recipient columns and the dividend and
' distribution amounts for a single form. It has no logic, only auto-implemented properties that
' callers fill and read. State data is stored in two numbered slots rather than a collection.
Imports System

Partial Public Class viewForm1099divPerRecipientPerFiler

    ''' <summary>
    ''' COMPFEDID and PERSID are Long and default to 0 when unset, so a 0 cannot be told apart from
    ''' a key that was never assigned.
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
    ''' FATCA and TIN_2 are non-nullable and read False by default.
    ''' </summary>
    Public Property FATCA As Boolean
    Public Property TIN_2 As Boolean
    ''' <summary>
    ''' Every amount is a Nullable Decimal, and VB's lifted arithmetic carries Nothing through sums.
    ''' For example, if AmtTotalDividends is 100 and AmtForeignTax is Nothing, their sum is Nothing,
    ''' not 100. Use GetValueOrDefault when a total must count missing amounts as zero.
    ''' </summary>
    Public Property AmtTotalDividends As Nullable(Of Decimal)
    Public Property AmtQualifiedDividends As Nullable(Of Decimal)
    Public Property AmtTotalCapital As Nullable(Of Decimal)
    Public Property AmtSec1250Gain As Nullable(Of Decimal)
    Public Property AmtSec1202Gain As Nullable(Of Decimal)
    Public Property AmtCollectibles As Nullable(Of Decimal)
    Public Property AmtNonDividend As Nullable(Of Decimal)
    Public Property AmtFederalTax As Nullable(Of Decimal)
    Public Property AmtSection199A As Nullable(Of Decimal)
    Public Property AmtExpenses As Nullable(Of Decimal)
    Public Property AmtForeignTax As Nullable(Of Decimal)
    Public Property CountryPossession As String
    Public Property AmtCashLiquidation As Nullable(Of Decimal)
    Public Property AmtNonCashLiquidation As Nullable(Of Decimal)
    Public Property AmtExemptInterest As Nullable(Of Decimal)
    Public Property AmtBondInterest As Nullable(Of Decimal)
    ''' <summary>
    ''' State1, StateIDNo1 and StateTaxWithheld1 belong together by their matching suffix, and the 2
    ''' fields do the same. There are only two slots, so this row has no field for a third state.
    ''' </summary>
    Public Property State1 As String
    Public Property State2 As String
    Public Property StateIDNo1 As String
    Public Property StateIDNo2 As String
    Public Property StateTaxWithheld1 As Nullable(Of Decimal)
    Public Property StateTaxWithheld2 As Nullable(Of Decimal)
    ''' <summary>
    ''' IsVoid and IsCorrected are separate flags, and this class does not keep them mutually
    ''' exclusive.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean

End Class
