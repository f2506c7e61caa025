''' <summary>
''' Holds one flat row that pairs a filer's details with one recipient's details and one set of
''' reported transaction values: amounts, classification flags, contract figures and up to two state
''' entries. It has no behavior, and all members are auto-properties set by whatever produces the
''' row.
''' </summary>
Public Class viewForm1099bPerRecipientPerFiler
    Public Property COMPFEDID As Long
    Public Property P_NAME As String
    Public Property P_NAME2 As String
    Public Property R_FNAME As String
    Public Property R_NAME2 As String
    Public Property R_SSN As String
    Public Property FINISHED As Boolean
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
    Public Property FATCA As Boolean
    Public Property TIN_2 As Boolean
    Public Property CUSIP As String
    Public Property FORM8949Code As String
    Public Property FORM8949CodeDescription As String
    Public Property PropertyDescription As String
    ''' <summary>
    ''' Every money field here is Decimal?, so a missing value stays Nothing, distinct from an
    ''' explicit zero.
    ''' </summary>
    Public Property Proceeds As Decimal?
    Public Property Costs As Decimal?
    Public Property Market As Decimal?
    Public Property WashSales As Decimal?
    ''' <summary>
    ''' These are separate Booleans that nothing ties together, so a row may have several of them
    ''' set or none.
    ''' </summary>
    Public Property ShortTerm As Boolean
    Public Property LongTerm As Boolean
    Public Property Ordinary As Boolean
    Public Property IrsReported As Boolean
    Public Property FedTax As Decimal?
    Public Property Noncovered As Boolean
    Public Property GrossProceeds As Boolean
    Public Property NetProceeds As Boolean
    Public Property LossNotAllowed As Boolean
    Public Property CurrentClosedContract As Decimal?
    Public Property PriorOpenContract As Decimal?
    Public Property CurrentOpenContract As Decimal?
    Public Property AggregateProfit As Decimal?
    Public Property Collectibles As Boolean
    Public Property Bartering As Decimal?
    ''' <summary>
    ''' State values come in two slots matched by suffix: State1 goes with StateIdNo1 and StateTax1,
    ''' and State2 with StateIdNo2 and StateTax2.
    ''' </summary>
    Public Property State1 As String
    Public Property State2 As String
    Public Property StateIdNo1 As String
    Public Property StateIdNo2 As String
    Public Property StateTax1 As Decimal?
    Public Property StateTax2 As Decimal?
    ''' <summary>
    ''' Booleans default to False, so a row whose source leaves these unset reads as neither void
    ''' nor corrected.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean

End Class
