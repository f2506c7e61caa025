''' <summary>
''' Holds one flat row of data that combines a filer, a recipient and that recipient's federal form
''' box values. It has no behavior of its own: every member is an auto-implemented property, so
''' callers can fill and read it in any order. The money boxes and the report-method flag are
''' Nullable, so an unset value stays distinct from zero or False. The academic-period, half-time,
''' graduate, void and corrected flags are plain Booleans and default to False. IsValidSsn is also
''' Nullable, so an unchecked number reads as Nothing rather than invalid.
''' </summary>
Public Class viewForm1098tPerRecipientPerFiler

#Region "Properties"
    '// >>Filer Properties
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
    '// >>Recipient Properties
    Public Property R_FNAME As String
    Public Property R_LNAME As String
    Public Property R_MNAME As String
    Public Property R_SUFFIX As String
    Public Property R_NAME2 As String
    Public Property PERSID As Long
    Public Property R_SSN As String
    Public Property FINISHED As Boolean
    Public Property RecAddress1 As String
    Public Property RecAddress2 As String
    Public Property RecCity As String
    Public Property RecState As String
    Public Property ID_CLIENT As String
    Public Property ACCT_NO As String
    Public Property IsValidSsn As Nullable(Of Boolean)
    '// >>Federal Form Box's
    Public Property ServiceProvider As String
    Public Property Tuition As Nullable(Of Decimal)
    Public Property RelatedExpenses As Nullable(Of Decimal)
    Public Property IsReportMethod As Nullable(Of Boolean)
    Public Property Adjusted As Nullable(Of Decimal)
    Public Property Grants As Nullable(Of Decimal)
    Public Property AmtAdjustPriorYear As Nullable(Of Decimal)
    Public Property IsAcademicPeriod As Boolean
    Public Property IsHalfTime As Boolean
    Public Property IsGraduate As Boolean
    Public Property AmtRefund As Nullable(Of Decimal)
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
#End Region


End Class
