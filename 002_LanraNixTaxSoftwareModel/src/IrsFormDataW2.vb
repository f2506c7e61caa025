''' <summary>
''' W-2 has no IsCorrected column (W-2c is its own table).
''' </summary>
Partial Public Class IrsFormDataW2
    ''' <summary>
    ''' Unlike the 1099-family classes here, this class holds no IrsForm1096Id; only the recipient
    ''' links are kept.
    ''' </summary>
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    ''' <summary>
    ''' Free text with no format check.
    ''' </summary>
    Public Property ControlNo As String
    ''' <summary>
    ''' Wage and withholding boxes are Nullable(Of Decimal), so Nothing is distinct from 0.
    ''' </summary>
    Public Property AmtWages As Nullable(Of Decimal)
    Public Property AmtFedIncomeTWH As Nullable(Of Decimal)
    Public Property AmtSSWages As Nullable(Of Decimal)
    Public Property AmtSSTWH As Nullable(Of Decimal)
    Public Property AmtMedicareWagesTips As Nullable(Of Decimal)
    Public Property AmtMedicareTWH As Nullable(Of Decimal)
    Public Property AmtSSTips As Nullable(Of Decimal)
    Public Property AmtAllocatedTips As Nullable(Of Decimal)
    Public Property AmtDependentCareBenefits As Nullable(Of Decimal)
    Public Property AmtNonqualifiedPlans As Nullable(Of Decimal)
    Public Property VerificationCode As String
    ''' <summary>
    ''' There are four lettered slots, A to D. CodeA, AmtA and CodeAyear describe one entry, and B,
    ''' C and D repeat that pattern; the letter names the slot, not the code value stored in it.
    ''' </summary>
    Public Property CodeA As String
    Public Property CodeB As String
    Public Property CodeC As String
    Public Property CodeD As String
    Public Property AmtA As Nullable(Of Decimal)
    Public Property AmtB As Nullable(Of Decimal)
    Public Property AmtC As Nullable(Of Decimal)
    Public Property AmtD As Nullable(Of Decimal)
    ''' <summary>
    ''' These years are Strings, so no numeric range or format is enforced.
    ''' </summary>
    Public Property CodeAyear As String
    Public Property CodeBYear As String
    Public Property CodeCYear As String
    Public Property CodeDYear As String
    ''' <summary>
    ''' Three checkbox flags that are False by default.
    ''' </summary>
    Public Property IsStatutoryEmployee As Boolean
    Public Property IsRetirementPlan As Boolean
    Public Property IsThirdPartySickPay As Boolean
    ''' <summary>
    ''' Three "other" lines, each pairing a text line with the amount of the same number, for
    ''' example OtherLine2 with OtherAmtLine2.
    ''' </summary>
    Public Property OtherLine1 As String
    Public Property OtherLine2 As String
    Public Property OtherLine3 As String
    Public Property OtherAmtLine1 As Nullable(Of Decimal)
    Public Property OtherAmtLine2 As Nullable(Of Decimal)
    Public Property OtherAmtLine3 As Nullable(Of Decimal)
    ''' <summary>
    ''' Slot 1 is StateCode1, StateId1, the four wage and income amounts ending in 1, and
    ''' LocalityName1. Slot 2 repeats the pattern with suffix 2.
    ''' </summary>
    Public Property StateCode1 As String
    Public Property StateId1 As String
    Public Property AmtStateWages1 As Nullable(Of Decimal)
    Public Property AmtStateIncome1 As Nullable(Of Decimal)
    Public Property AmtLocalWages1 As Nullable(Of Decimal)
    Public Property AmtLocalIncome1 As Nullable(Of Decimal)
    Public Property LocalityName1 As String
    Public Property StateCode2 As String
    Public Property StateId2 As String
    Public Property AmtStateWages2 As Nullable(Of Decimal)
    Public Property AmtStateIncome2 As Nullable(Of Decimal)
    Public Property AmtLocalWages2 As Nullable(Of Decimal)
    Public Property AmtLocalIncome2 As Nullable(Of Decimal)
    Public Property LocalityName2 As String
    ''' <summary>
    ''' IsVoid and the flags below are plain Booleans that start as False; TaxYear starts as 0.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
