''' <summary>
''' Holds one flat row of data with no behavior: every member is an auto-implemented property, so
''' nothing is validated, computed or kept in step between fields, and callers may set them in any
''' order. Filer identity and address fields sit beside recipient name and address fields and
''' insured-party fields, so one instance carries everything for one recipient under one filer. The
''' two benefit amounts are nullable Decimal, so an unset amount stays Nothing rather than reading
''' as zero, while every Boolean flag starts False.
''' </summary>
Public Class viewForm1099LtcPerRecipientPerFiler

    Public Property COMPFEDID() As Long

    Public Property P_NAME() As String

    Public Property R_SSN() As String

    Public Property R_NAME2() As String

    Public Property R_FNAME() As String

    Public Property FINISHED() As Boolean

    Public Property P_NAME2() As String

    Public Property Location() As String

    Public Property FEDERALID() As String

    Public Property P_ADDRLN1() As String

    Public Property P_ADDRLN2() As String

    Public Property FilerCity() As String

    Public Property FilerState() As String

    Public Property Phone() As String

    Public Property R_LNAME() As String

    Public Property PERSID() As Long

    Public Property RecAddress1() As String

    Public Property RecAddress2() As String

    Public Property RecCity() As String

    Public Property RecState() As String

    Public Property R_MNAME() As String

    Public Property R_SUFFIX() As String

    Public Property ID_CLIENT() As String

    Public Property ACCT_NO() As String

    Public Property IsQualifiedContract() As Boolean

    Public Property GrossBenefits() As System.Nullable(Of Decimal)

    Public Property DeathBenefits() As System.Nullable(Of Decimal)

    Public Property IsPerDiem() As Boolean

    Public Property IsReimbursed() As Boolean

    Public Property InsuredTaxId() As String

    Public Property InsuredName1() As String

    Public Property InsuredName2() As String

    Public Property InsuredAddress1() As String

    Public Property InsuredAddress2() As String

    Public Property IsChronically() As Boolean

    Public Property IsTerminally() As Boolean

    Public Property IsVoid() As Boolean

    Public Property IsCorrected() As Boolean

End Class
