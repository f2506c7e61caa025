''' <summary>
''' Holds one flat record that pairs payer fields (P_ and Filer prefixes) with recipient fields (R_
''' and Rec prefixes) and the 1099-G amount fields, and has no behavior beyond auto-implemented
''' properties.
''' </summary>
Public Class viewForm1099gPerRecipientPerFiler
  ''' <summary>
  ''' The empty constructor leaves strings and nullable amounts at Nothing, Long fields at 0 and
  ''' Booleans at False.
  ''' </summary>
  Public Sub New()
  End Sub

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
  ''' Nullable amounts let an unset value stay Nothing instead of 0, so a caller can tell a blank
  ''' amount from a reported zero.
  ''' </summary>
  Public Property Unemployment As Decimal?
  Public Property StateRefunds As Decimal?
  Public Property Box2TaxYear As Integer?
  Public Property FederalTax As Decimal?
  Public Property RTAA As Decimal?
  Public Property Grants As Decimal?
  Public Property Agriculture As Decimal?
  Public Property IsTradeIncome As Boolean
  Public Property MarketGain As Decimal?
  ''' <summary>
  ''' The paired state name, ID and withholding fields hold up to two state entries side by side.
  ''' </summary>
  Public Property State1 As String
  Public Property State2 As String
  Public Property StateIDNo1 As String
  Public Property StateIDNo2 As String
  Public Property StateTaxWithheld1 As Decimal?
  Public Property StateTaxWithheld2 As Decimal?
  ''' <summary>
  ''' IsVoid and IsCorrected are independent, and nothing here stops both from being True.
  ''' </summary>
  Public Property IsVoid As Boolean
  Public Property IsCorrected As Boolean


End Class
