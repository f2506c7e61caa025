Partial Public Class IrsFormData1099Q
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    ''' <summary>
    ''' Nullable amounts, where Nothing means the box was not entered.
    ''' </summary>
    Public Property AmtGrossDistribution As Nullable(Of Decimal)
    Public Property AmtEarnings As Nullable(Of Decimal)
    Public Property AmtBasis As Nullable(Of Decimal)
    Public Property AmtFairMarket As Nullable(Of Decimal)
    ''' <summary>
    ''' Five independent Boolean checkboxes. The type does not stop more than one of them from being
    ''' True, so any exclusivity is up to the callers.
    ''' </summary>
    Public Property IsTrustee As Boolean
    Public Property IsPrivate As Boolean
    Public Property IsState As Boolean
    Public Property IsCoverdell As Boolean
    Public Property IsBeneficiary As Boolean
    ''' <summary>
    ''' The code is kept as free text, with no length or value check here.
    ''' </summary>
    Public Property DistributionCode As String
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
