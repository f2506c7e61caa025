Partial Public Class IrsFormData1099Ltc
    Public Property Id As Long
    Public Property RecipientId As Long
    ''' <summary>
    ''' Declared before IrsForm1096Id, as in IrsFormData1099G and unlike most other form classes.
    ''' </summary>
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property AccountNumber As String
    Public Property IsQualifiedContract As Boolean
    Public Property AmtGrossBenefits As Nullable(Of Decimal)
    Public Property AmtDeathBenefits As Nullable(Of Decimal)
    Public Property IsPerDiem As Boolean
    Public Property IsReimbursed As Boolean
    ''' <summary>
    ''' Insured details are stored on the form row itself as plain strings, separate from the
    ''' recipient referenced by RecipientId, and the address has a single street line.
    ''' </summary>
    Public Property InsuredTaxId As String
    Public Property InsuredName1 As String
    Public Property InsuredName2 As String
    Public Property InsuredAddress1 As String
    Public Property InsuredCity As String
    Public Property InsuredState As String
    Public Property InsuredZip As String
    ''' <summary>
    ''' Plain Booleans, so IsChronically and IsTerminally can both be True at once; nothing here
    ''' makes them exclusive.
    ''' </summary>
    Public Property IsChronically As Boolean
    Public Property IsTerminally As Boolean
    ''' <summary>
    ''' Nullable DateTime, left as Nothing when no date was entered.
    ''' </summary>
    Public Property DateCertified As Nullable(Of DateTime)
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
