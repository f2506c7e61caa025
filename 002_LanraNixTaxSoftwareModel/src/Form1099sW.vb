' Two property-only classes each describe one flat row joining a filer's identity and address with
' one recipient's name, address and account data, plus that row's form amounts and flags. Neither
' class has logic, so values are filled and read entirely by other code. Option Strict Off permits
' implicit narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

''' <summary>
''' Row shape holding distribution amounts, a distribution code, three account-kind flags, and void
''' and corrected markers alongside the shared filer and recipient fields.
''' </summary>
Public Class viewForm1099SaPerRecipientPerFiler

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
    ''' Nullable amounts let an unset value stay Nothing rather than zero, so readers must handle
    ''' Nothing separately from 0.
    ''' </summary>
    Public Property GrossDistribution As Nullable(Of Decimal)
    Public Property Earnings As Nullable(Of Decimal)
    Public Property DistributionCode As String
    Public Property FairMaket As Nullable(Of Decimal)
    ''' <summary>
    ''' These three flags are independent Booleans, and nothing here stops more than one from being
    ''' True.
    ''' </summary>
    Public Property IsHSA As Boolean
    Public Property IsArcherHSA As Boolean
    Public Property IsMaHSA As Boolean
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean

End Class
''' <summary>
''' Repeats the filer and recipient fields of the class above as separate declarations, so a change
''' to a shared field must be made in both classes.
''' </summary>
Public Class viewForm1099sPerRecipientPerFiler

    Public Property COMPFEDID As Long
    Public Property FEDERALID As String
    Public Property P_NAME As String
    Public Property P_NAME2 As String
    Public Property Location As String
    Public Property P_ADDRLN1 As String
    Public Property P_ADDRLN2 As String
    Public Property FilerCity As String
    Public Property FilerState As String
    Public Property Phone As String
    Public Property R_SSN As String
    Public Property R_FNAME As String
    Public Property R_LNAME As String
    Public Property R_MNAME As String
    Public Property R_SUFFIX As String
    Public Property R_NAME2 As String
    Public Property PERSID As Long
    Public Property RecAddress1 As String
    Public Property RecAddress2 As String
    Public Property RecCity As String
    Public Property RecState As String
    Public Property FINISHED As Boolean
    Public Property ID_CLIENT As String
    Public Property ACCT_NO As String
    Public Property AmtGrossProceeds As Nullable(Of Decimal)
    ''' <summary>
    ''' The description is held as three separate strings rather than one value.
    ''' </summary>
    Public Property Description1 As String
    Public Property Description2 As String
    Public Property Description3 As String
    Public Property IsServices As Boolean
    Public Property IsForeigner As Boolean
    Public Property AmtRealEstateTax As Nullable(Of Decimal)
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean

End Class
