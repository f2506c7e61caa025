Partial Public Class IrsFormData1098
    Public Property Id As Long
    ''' <summary>
    ''' RecipientId is a non-nullable Long and starts at 0 on a new instance. IrsForm1096Id and
    ''' RecipientIrsFormDataId are nullable Integer, so they may stay Nothing, and they are Integer
    ''' while the Id fields are Long.
    ''' </summary>
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    ''' <summary>
    ''' These amounts are nullable, and Nothing is distinct from 0D, so totals must treat Nothing
    ''' explicitly, as in If(AmtMortgageInterest, 0D).
    ''' </summary>
    Public Property AmtMortgageInterest As Nullable(Of Decimal)
    Public Property AmtOutstanding As Nullable(Of Decimal)
    Public Property OriginationDate As Nullable(Of DateTime)
    Public Property AmtOverPaid As Nullable(Of Decimal)
    Public Property AmtInsurance As Nullable(Of Decimal)
    Public Property AmtPointPaid As Nullable(Of Decimal)
    ''' <summary>
    ''' Nullable flag next to three free-text address lines; nothing here clears PropertyAddress1 to
    ''' 3 when it is True.
    ''' </summary>
    Public Property IsSameAddress As Nullable(Of Boolean)
    Public Property PropertyAddress1 As String
    Public Property PropertyAddress2 As String
    Public Property PropertyAddress3 As String
    Public Property PropertyDesc1 As String
    Public Property PropertyDesc2 As String
    Public Property PropertyDesc3 As String
    Public Property PropertyDesc4 As String
    Public Property NumberOfMortgage As Nullable(Of Integer)
    Public Property Other1 As String
    Public Property Other2 As String
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    ''' <summary>
    ''' Integer with no nullable wrapper, so it reads 0 until assigned; the Boolean status flags
    ''' below likewise start as False.
    ''' </summary>
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
