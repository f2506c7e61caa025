''' <summary>
''' Two plain record classes that only hold data: each has auto-implemented properties and no
''' methods. One instance holds one row of filer fields, recipient fields and amounts. The classes
''' share most members, including the identity, address and flag fields, and differ only in their
''' amount and description fields. No base type links them, so a change to a shared member must be
''' made in both classes.
''' </summary>
Public Class viewForm3921PerRecipientPerFiler
    ''' <summary>
    ''' COMPFEDID and PERSID are numeric Longs, while FEDERALID and R_SSN are Strings, so only the
    ''' String members keep identifier text exactly as given.
    ''' </summary>
    Public Property COMPFEDID As Long
    Public Property P_NAME As String
    Public Property R_SSN As String
    Public Property R_NAME2 As String
    Public Property R_FNAME As String
    Public Property FINISHED As Boolean
    Public Property P_NAME2 As String
    Public Property Location As String
    Public Property FEDERALID As String
    Public Property P_ADDRLN1 As String
    Public Property P_ADDRLN2 As String
    Public Property FilerCity As String
    Public Property FilerState As String
    Public Property Phone As String
    Public Property R_LNAME As String
    Public Property PERSID As Long
    Public Property RecAddress1 As String
    Public Property RecAddress2 As String
    Public Property RecCity As String
    Public Property RecState As String
    Public Property R_MNAME As String
    Public Property R_SUFFIX As String
    Public Property ID_CLIENT As String
    Public Property ACCT_NO As String

    ''' <summary>
    ''' Nullable amounts keep a missing value as Nothing instead of 0. Reading .Value when HasValue
    ''' is False throws InvalidOperationException.
    ''' </summary>
    Public Property ExercisePrice As Nullable(Of Decimal)
    Public Property FairMarket As Nullable(Of Decimal)
    Public Property Shares As Nullable(Of Integer)

    ''' <summary>
    ''' The description is held as four separate lines rather than one string.
    ''' </summary>
    Public Property PropertyDesc1 As String
    Public Property PropertyDesc2 As String
    Public Property PropertyDesc3 As String
    Public Property PropertyDesc4 As String
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean

End Class

Public Class viewForm3922PerRecipientPerFiler
    Public Property COMPFEDID As Long
    Public Property P_NAME As String
    Public Property R_SSN As String
    Public Property R_NAME2 As String
    Public Property R_FNAME As String
    Public Property FINISHED As Boolean
    Public Property P_NAME2 As String
    Public Property Location As String
    Public Property FEDERALID As String
    Public Property P_ADDRLN1 As String
    Public Property P_ADDRLN2 As String
    Public Property FilerCity As String
    Public Property FilerState As String
    Public Property Phone As String
    Public Property R_LNAME As String
    Public Property PERSID As Long
    Public Property RecAddress1 As String
    Public Property RecAddress2 As String
    Public Property RecCity As String
    Public Property RecState As String
    Public Property R_MNAME As String
    Public Property R_SUFFIX As String
    Public Property ID_CLIENT As String
    Public Property ACCT_NO As String
    ''' <summary>
    ''' Lifted arithmetic on these Nullable fields gives Nothing if any operand is Nothing. For
    ''' example, FMVExercise minus ExercisePrice is Nothing when either one is unset.
    ''' </summary>
    Public Property FMVGrant As Nullable(Of Decimal)
    Public Property FMVExercise As Nullable(Of Decimal)
    Public Property ExercisePrice As Nullable(Of Decimal)
    Public Property Shares As Nullable(Of Integer)
    Public Property DeterminedOption As Nullable(Of Decimal)
    ''' <summary>
    ''' Booleans default to False, so a new instance is neither void nor corrected until it is set.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
End Class
