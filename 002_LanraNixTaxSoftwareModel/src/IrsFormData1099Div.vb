Partial Public Class IrsFormData1099Div
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    ''' <summary>
    ''' AccountNumber is free text, while IsFATCA and IsSecondTaxIdNoted are plain Booleans
    ''' defaulting to False.
    ''' </summary>
    Public Property AccountNumber As String
    Public Property IsFATCA As Boolean
    Public Property IsSecondTaxIdNoted As Boolean
    ''' <summary>
    ''' Amounts are Nullable Decimal, so Nothing stays apart from 0D. A total over these boxes needs
    ''' If(value, 0D) for each one, or a single Nothing makes the whole sum Nothing.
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
    ''' <summary>
    ''' Free-text country or possession beside AmtForeignTax; no code list is enforced here.
    ''' </summary>
    Public Property CountryPossession As String
    Public Property AmtCashLiquidation As Nullable(Of Decimal)
    Public Property AmtNonCashLiquidation As Nullable(Of Decimal)
    Public Property AmtExemptInterest As Nullable(Of Decimal)
    Public Property AmtBondInterest As Nullable(Of Decimal)
    ''' <summary>
    ''' There are two state slots. Index 1 ties State1, StateIDNo1 and StateTaxWithheld1 together,
    ''' and index 2 does the same, so a form can hold at most two states.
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
