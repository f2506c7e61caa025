Partial Public Class IrsFormData1099Int
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    Public Property IsFATCA As Boolean
    Public Property IsSecondTaxIdNoted As Boolean
    ''' <summary>
    ''' PayerRTN is a String, so any leading zeros in the value are kept.
    ''' </summary>
    Public Property PayerRTN As String
    ''' <summary>
    ''' These amount fields drop the Amt prefix used in the other form classes, but they are the
    ''' same Nullable Decimal type, where Nothing means empty.
    ''' </summary>
    Public Property InterestIncome As Nullable(Of Decimal)
    Public Property EarlyWithdrawal As Nullable(Of Decimal)
    Public Property USSavingsAndTreas As Nullable(Of Decimal)
    Public Property FederalIncome As Nullable(Of Decimal)
    Public Property Investment As Nullable(Of Decimal)
    Public Property ForeignTax As Nullable(Of Decimal)
    ''' <summary>
    ''' Free-text country or possession name beside ForeignTax.
    ''' </summary>
    Public Property ForeignOrUSpossession As String
    Public Property TaxExempt As Nullable(Of Decimal)
    Public Property SpecifiedPrivate As Nullable(Of Decimal)
    Public Property MarketDiscount As Nullable(Of Decimal)
    Public Property BondPremium As Nullable(Of Decimal)
    Public Property BondPremiumOnTreasury As Nullable(Of Decimal)
    Public Property BondPremiumOnTaxExempt As Nullable(Of Decimal)
    ''' <summary>
    ''' String field, so this class checks no number format on its content.
    ''' </summary>
    Public Property TaxExemptAndCUSIPNo As String
    ''' <summary>
    ''' There are two state slots. State1, StateIDNo1 and StateTaxWithheld1 go together, as do the
    ''' fields ending in 2, and no third state fits.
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
