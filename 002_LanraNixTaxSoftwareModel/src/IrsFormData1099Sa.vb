Partial Public Class IrsFormData1099Sa
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    ''' <summary>
    ''' Amounts are Nullable(Of Decimal), where Nothing means not entered.
    ''' </summary>
    Public Property AmtGrossDistribution As Nullable(Of Decimal)
    Public Property AmtEarnings As Nullable(Of Decimal)
    Public Property DistributionCode As String
    Public Property AmtFairMarket As Nullable(Of Decimal)
    ''' <summary>
    ''' Three account-type flags. The type allows any combination, so choosing exactly one is left
    ''' to callers.
    ''' </summary>
    Public Property IsHSA As Boolean
    Public Property IsArcherMSA As Boolean
    Public Property IsMaMSA As Boolean
    ''' <summary>
    ''' Status flags default to False and TaxYear defaults to 0.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
