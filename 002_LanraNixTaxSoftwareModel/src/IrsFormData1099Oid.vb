Partial Public Class IrsFormData1099Oid
    ''' <summary>
    ''' Row key. The link columns follow with RecipientIrsFormDataId before IrsForm1096Id, the
    ''' reverse of most of the sibling classes, so mind the order when mapping by position.
    ''' </summary>
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property AccountNumber As String
    Public Property IsFATCA As Boolean
    Public Property IsSecondTaxIdNoticed As Boolean
    ''' <summary>
    ''' Amounts are Nullable(Of Decimal), so Nothing marks an unfilled box and stays separate from a
    ''' stored 0.
    ''' </summary>
    Public Property AmtOriginalIssue As Nullable(Of Decimal)
    Public Property AmtPeriodicInterest As Nullable(Of Decimal)
    Public Property AmtPenalty As Nullable(Of Decimal)
    Public Property AmtFederalTax As Nullable(Of Decimal)
    Public Property AmtMaketDiscount As Nullable(Of Decimal)
    Public Property AmtAcquisition As Nullable(Of Decimal)
    ''' <summary>
    ''' Two free-text description lines, held as separate properties with no length check here.
    ''' </summary>
    Public Property Description1 As String
    Public Property Description2 As String
    Public Property AmtUsTreasury As Nullable(Of Decimal)
    Public Property AmtExpenses As Nullable(Of Decimal)
    Public Property AmtBondPremium As Nullable(Of Decimal)
    Public Property AmtExemptOID As Nullable(Of Decimal)
    ''' <summary>
    ''' State1, StateIDNo1 and StateTaxWithheld1 form the first state slot, and the 2-suffixed
    ''' fields form the second; the number must match across all three.
    ''' </summary>
    Public Property State1 As String
    Public Property State2 As String
    Public Property StateIDNo1 As String
    Public Property StateIDNo2 As String
    Public Property StateTaxWithheld1 As Nullable(Of Decimal)
    Public Property StateTaxWithheld2 As Nullable(Of Decimal)
    ''' <summary>
    ''' Flags default to False on construction, and TaxYear defaults to 0.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
