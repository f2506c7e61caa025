Partial Public Class IrsFormData1099R
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    Public Property IsFATCA As Boolean
    ''' <summary>
    ''' A nullable DateTime that is Nothing when no payment date was recorded.
    ''' </summary>
    Public Property PaymentDate As Nullable(Of DateTime)
    ''' <summary>
    ''' Money boxes are Nullable(Of Decimal) so that an empty box differs from 0.
    ''' </summary>
    Public Property AmtGrossDistribution As Nullable(Of Decimal)
    Public Property AmtTaxable As Nullable(Of Decimal)
    ''' <summary>
    ''' IsNotDetermined and IsTotalDistribution are plain Booleans that sit beside AmtTaxable; the
    ''' class does not relate them to that amount or to each other.
    ''' </summary>
    Public Property IsNotDetermined As Boolean
    Public Property IsTotalDistribution As Boolean
    Public Property AmtCapitalGain As Nullable(Of Decimal)
    Public Property AmtFederalTax As Nullable(Of Decimal)
    Public Property AmtInsurance As Nullable(Of Decimal)
    Public Property AmtSecurities As Nullable(Of Decimal)
    ''' <summary>
    ''' Free-text code with no check on its value here.
    ''' </summary>
    Public Property DistributionCode As String
    Public Property IsIRASEPSIMPLE As Boolean
    Public Property AmtOther As Nullable(Of Decimal)
    ''' <summary>
    ''' Percentages are Nullable(Of Integer), so they hold whole numbers only; for example 12.5
    ''' cannot be stored. They are Nothing when blank.
    ''' </summary>
    Public Property PercentOther As Nullable(Of Integer)
    Public Property YourPercentage As Nullable(Of Integer)
    Public Property AmtTotalContribution As Nullable(Of Decimal)
    Public Property AmtToIRR As Nullable(Of Decimal)
    ''' <summary>
    ''' A year stored as a Nullable(Of Integer), which is Nothing when not given.
    ''' </summary>
    Public Property FirstYearOfRoth As Nullable(Of Integer)
    ''' <summary>
    ''' There are two state slots and two local slots, each field carrying its slot number.
    ''' StateTaxWithheld1, State1, StateIdNo1 and StateDistribution1 belong together, and the
    ''' 2-suffixed fields form the other slot.
    ''' </summary>
    Public Property StateTaxWithheld1 As Nullable(Of Decimal)
    Public Property StateTaxWithheld2 As Nullable(Of Decimal)
    Public Property State1 As String
    Public Property State2 As String
    Public Property StateIdNo1 As String
    Public Property StateIdNo2 As String
    Public Property StateDistribution1 As Nullable(Of Decimal)
    Public Property StateDistribution2 As Nullable(Of Decimal)
    ''' <summary>
    ''' Local1 and Local2 name the slots whose withholding and distribution amounts share the same
    ''' suffix.
    ''' </summary>
    Public Property LocalTaxWithheld1 As Nullable(Of Decimal)
    Public Property LocalTaxWithheld2 As Nullable(Of Decimal)
    Public Property Local1 As String
    Public Property Local2 As String
    Public Property LocalDistribution1 As Nullable(Of Decimal)
    Public Property LocalDistribution2 As Nullable(Of Decimal)
    ''' <summary>
    ''' Status flags default to False, and TaxYear defaults to 0.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
