Partial Public Class IrsFormData1099G
    Public Property Id As Long
    Public Property RecipientId As Long
    ''' <summary>
    ''' Declared before IrsForm1096Id here, while most other form classes declare it after, so code
    ''' relying on property order cannot assume one layout.
    ''' </summary>
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property AccountNumber As String
    Public Property AmtUnemployment As Nullable(Of Decimal)
    Public Property AmtStateRefunds As Nullable(Of Decimal)
    ''' <summary>
    ''' Nullable Integer year for this box, separate from the non-nullable TaxYear of the row
    ''' itself.
    ''' </summary>
    Public Property Box2TaxYear As Nullable(Of Integer)
    Public Property AmtFederalTax As Nullable(Of Decimal)
    Public Property AmtRTAA As Nullable(Of Decimal)
    Public Property AmtGrants As Nullable(Of Decimal)
    Public Property AmtAgriculture As Nullable(Of Decimal)
    Public Property IsTradeIncome As Boolean
    Public Property AmtMarketGain As Nullable(Of Decimal)
    ''' <summary>
    ''' Same two-slot state layout as the other form classes: the fields ending in 1 belong
    ''' together, as do those ending in 2.
    ''' </summary>
    Public Property State1 As String
    Public Property State2 As String
    Public Property StateIDNo1 As String
    Public Property StateIDNo2 As String
    Public Property StateTaxWithheld1 As Nullable(Of Decimal)
    Public Property StateTaxWithheld2 As Nullable(Of Decimal)
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
