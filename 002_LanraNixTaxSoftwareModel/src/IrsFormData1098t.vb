Partial Public Class IrsFormData1098t
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    ''' <summary>
    ''' The plain Boolean flags in this class (IsSolicitedTIN, IsReportMethod, IsAcademicPeriod,
    ''' IsHalfTime, IsGraduate) default to False, so False also covers a value never set.
    ''' </summary>
    Public Property IsSolicitedTIN As Boolean
    Public Property ServiceProvider As String
    ''' <summary>
    ''' Nullable Decimal amounts, where Nothing marks a box left empty and differs from 0D in
    ''' comparisons and sums.
    ''' </summary>
    Public Property AmtTuition As Nullable(Of Decimal)
    Public Property AmtRelatedExpenses As Nullable(Of Decimal)
    Public Property IsReportMethod As Boolean
    Public Property AmtAdjustments As Nullable(Of Decimal)
    Public Property AmtGrants As Nullable(Of Decimal)
    ''' <summary>
    ''' The prior-year adjustment amount is kept as its own field beside AmtAdjustments, and neither
    ''' is derived from the other here.
    ''' </summary>
    Public Property AmtAdjustPriorYear As Nullable(Of Decimal)
    Public Property IsAcademicPeriod As Boolean
    Public Property IsHalfTime As Boolean
    Public Property IsGraduate As Boolean
    Public Property AmtRefund As Nullable(Of Decimal)
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
