' A plain data holder with only auto-implemented properties and no behavior, combining one filer's
' identity and address, one recipient's name and address, and that recipient's wage, withholding,
' code, state and local amounts in a single flat row. Because every member is an independent
' get/set property, callers can fill or read them in any order, and nothing ties related fields
' together or checks them.
Imports System.ComponentModel.DataAnnotations

Public Class viewFormW2PerRecipientPerFiler

    ''' <summary>
    ''' COMPFEDID and PERSID are Long numeric keys, while FEDERALID and R_SSN are strings, so those
    ''' keep any leading zeros or separators exactly as supplied.
    ''' </summary>
    Public Property COMPFEDID As Long
    Public Property P_NAME As String

    Public Property P_NAME2 As String
    Public Property Location As String
    Public Property FEDERALID As String

    Public Property P_ADDRLN1 As String
    Public Property P_ADDRLN2 As String

    Public Property FilerCity As String
    Public Property FilerState As String

    Public Property Phone As String

    Public Property R_SSN As String
    Public Property R_FNAME As String
    Public Property R_LNAME As String
    Public Property R_MNAME As String
    Public Property R_SUFFIX As String
    Public Property PERSID As Long

    Public Property RecAddress1 As String
    Public Property RecAddress2 As String
    Public Property RecCity As String
    Public Property RecState As String

    ''' <summary>
    ''' Boolean flags fall back to False when never assigned, so an unset value reads the same as an
    ''' explicit No.
    ''' </summary>
    Public Property FINISHED As Boolean
    Public Property ID_CLIENT As String
    Public Property ACCT_NO As String

    ''' <summary>
    ''' Every amount is Nullable(Of Decimal), so Nothing (no value supplied) stays distinct from an
    ''' entered 0.
    ''' </summary>
    Public Property Wages As Nullable(Of Decimal)
    Public Property FEDTX_WH As Nullable(Of Decimal)
    Public Property SS_WAGES As Nullable(Of Decimal)
    Public Property SSTX_WH As Nullable(Of Decimal)
    Public Property MED_WAGES As Nullable(Of Decimal)
    Public Property MEDTX_WH As Nullable(Of Decimal)
    Public Property SS_TIPS As Nullable(Of Decimal)
    Public Property ALLOC_TIPS As Nullable(Of Decimal)
    Public Property DEP_BENF As Nullable(Of Decimal)
    Public Property NON_PLAN As Nullable(Of Decimal)
    Public Property VerificationCode As String
    ''' <summary>
    ''' Code, Amt and Code…Year entries relate only through their shared letter A to D; each set is
    ''' limited to four.
    ''' </summary>
    Public Property CodeA As String
    Public Property CodeB As String
    Public Property CodeC As String
    Public Property CodeD As String
    Public Property AmtA As Nullable(Of Decimal)
    Public Property AmtB As Nullable(Of Decimal)
    Public Property AmtC As Nullable(Of Decimal)
    Public Property AmtD As Nullable(Of Decimal)
    Public Property CodeAyear As String
    Public Property CodeBYear As String
    Public Property CodeCYear As String
    Public Property CodeDYear As String
    Public Property IsStatutoryEmployee As Boolean
    Public Property IsRetirementPlan As Boolean
    Public Property IsThirdPartySickPay As Boolean

    ''' <summary>
    ''' Each free-text OtherLine pairs with the OtherAmtLine of the same number, giving room for
    ''' three entries.
    ''' </summary>
    Public Property OtherLine1 As String
    Public Property OtherAmtLine1 As Nullable(Of Decimal)
    Public Property OtherLine2 As String
    Public Property OtherAmtLine2 As Nullable(Of Decimal)
    Public Property OtherLine3 As String
    Public Property OtherAmtLine3 As Nullable(Of Decimal)

    ''' <summary>
    ''' Suffixes 1 and 2 group the state and locality columns into two parallel slots, with no room
    ''' for a third.
    ''' </summary>
    Public Property StateCode1 As String
    Public Property StateCode2 As String

    Public Property StateId1 As String
    Public Property StateId2 As String

    Public Property AmtStateWages1 As Nullable(Of Decimal)
    Public Property AmtStateWages2 As Nullable(Of Decimal)
    Public Property AmtStateIncome1 As Nullable(Of Decimal)
    Public Property AmtStateIncome2 As Nullable(Of Decimal)

    Public Property AmtLocalWages1 As Nullable(Of Decimal)
    Public Property AmtLocalWages2 As Nullable(Of Decimal)
    Public Property AmtLocalIncome1 As Nullable(Of Decimal)
    Public Property AmtLocalIncome2 As Nullable(Of Decimal)
    Public Property LocalityName1 As String
    Public Property LocalityName2 As String

    Public Property IsVoid As Boolean
    Public Property IsEFile As Boolean

End Class
