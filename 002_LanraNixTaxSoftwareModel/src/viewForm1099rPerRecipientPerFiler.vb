''' <summary>
''' Holds one flat record that combines filer fields, recipient fields and distribution amounts,
''' with no logic of its own; callers fill and read every member directly as a read/write
''' auto-property.
''' </summary>
Public Class viewForm1099rPerRecipientPerFiler
    ''' <summary>
    ''' COMPFEDID and PERSID are Long, while FEDERALID and R_SSN are String, so those two string
    ''' identifiers keep any leading zeros or separators exactly as supplied.
    ''' </summary>
    Public Property COMPFEDID As Long
    Public Property P_NAME As String
    Public Property P_NAME2 As String
    Public Property Location As String
    Public Property FEDERALID As String
    Public Property P_ADDRLN1 As String
    Public Property P_ADDRLN2 As String
    Public Property FilerCity As String
    Public Property FilerState As String
    Public Property Phone As String
    Public Property R_SSN As String
    Public Property PERSID As Long
    Public Property ID_CLIENT As String
    ''' <summary>
    ''' An unassigned Boolean is False, so a new instance reads as unfinished, non-FATCA, not void
    ''' and not corrected.
    ''' </summary>
    Public Property FINISHED As Boolean
    Public Property R_FNAME As String
    Public Property R_LNAME As String
    Public Property R_MNAME As String
    Public Property R_SUFFIX As String
    Public Property R_NAME2 As String
    Public Property RecAddress1 As String
    Public Property RecAddress2 As String
    Public Property RecCity As String
    Public Property RecState As String
    Public Property ACCT_NO As String
    Public Property FATCA As Boolean
    ''' <summary>
    ''' Amounts are Decimal? so a missing value stays Nothing instead of 0; in VB,
    ''' AmtGrossDistribution + AmtTaxable yields Nothing if either is Nothing.
    ''' </summary>
    Public Property AmtGrossDistribution As Decimal?
    Public Property AmtTaxable As Decimal?
    Public Property IsNotDetermined As Boolean
    Public Property IsTotalDistribution As Boolean
    Public Property AmtCapitalGain As Decimal?
    Public Property AmtFederalTax As Decimal?
    Public Property AmtInsurance As Decimal?
    Public Property AmtSecurities As Decimal?
    Public Property DistributionCode As String
    Public Property IsIRASEPSIMPLE As Boolean
    Public Property AmtOther As Decimal?
    ''' <summary>
    ''' Percentages are Integer?, so only whole numbers fit; a value like 12.5 cannot be held
    ''' exactly.
    ''' </summary>
    Public Property PercentOther As Integer?
    Public Property YourPercentage As Integer?
    Public Property AmtTotalContribution As Decimal?
    Public Property AmtToIRR As Decimal?
    Public Property FirstYearOfRoth As Integer?
    ''' <summary>
    ''' Each numbered pair is matched only by name; nothing here keeps State1, StateIdNo1 and
    ''' StateDistribution1 consistent.
    ''' </summary>
    Public Property StateTaxWithheld1 As Decimal?
    Public Property StateTaxWithheld2 As Decimal?
    Public Property State1 As String
    Public Property State2 As String
    Public Property StateIdNo1 As String
    Public Property StateIdNo2 As String
    Public Property StateDistribution1 As Decimal?
    Public Property StateDistribution2 As Decimal?
    Public Property LocalTaxWithheld1 As Decimal?
    Public Property LocalTaxWithheld2 As Decimal?
    Public Property Local1 As String
    Public Property Local2 As String
    Public Property LocalDistribution1 As Decimal?
    Public Property LocalDistribution2 As Decimal?
    ''' <summary>
    ''' IsVoid and IsCorrected are independent, so both may be True at once.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
End Class
