' Holds one flat row that pairs a filer's name, ID and address with one recipient's name, ID and
' address, a set of amount fields, two sets of state fields and status flags. It has no logic of
' its own. Callers fill and read the properties directly, and no value is checked or derived here.
Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema

Public Class viewForm1099miscPerRecipientPerFiler
	Public Property COMPFEDID() As Long
	Public Property P_NAME() As String
	Public Property R_SSN() As String
	Public Property MaskedTin() As String
	Public Property R_NAME2() As String
	Public Property R_FNAME() As String
	''' <summary>
	''' Boolean flags here are not nullable, so a flag that was never set reads as False.
	''' </summary>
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
	Public Property FATCA() As Boolean
	Public Property TIN_2() As Boolean
	''' <summary>
	''' Amounts are Nullable(Of Decimal), so Nothing means no value and differs from 0. Totals must
	''' account for this, for example If(RENTS, 0D).
	''' </summary>
	Public Property RENTS() As Nullable(Of Decimal)
	Public Property ROYALTY() As Nullable(Of Decimal)
	Public Property OTHER_INC() As Nullable(Of Decimal)
	Public Property FEDTX_WH() As Nullable(Of Decimal)
	Public Property FISH_BOAT() As Nullable(Of Decimal)
	Public Property MED_PMTS() As Nullable(Of Decimal)
	Public Property NONEE_COM() As Nullable(Of Decimal)
	Public Property SUB_PMTS() As Nullable(Of Decimal)
	''' <summary>
	''' DIR_SALES is a Boolean, unlike the Decimal fields around it.
	''' </summary>
	Public Property DIR_SALES() As Boolean
	Public Property CROP_INS() As Nullable(Of Decimal)
	Public Property PARACHUTE() As Nullable(Of Decimal)
	Public Property ATTORNEYPAID() As Nullable(Of Decimal)
	Public Property Deferral409A() As Nullable(Of Decimal)
	Public Property Income409A() As Nullable(Of Decimal)
	''' <summary>
	''' Fields ending in 1 form one state set and fields ending in 2 form a second, parallel set.
	''' </summary>
	Public Property STATETX1() As Nullable(Of Decimal)
	Public Property STATETX2() As Nullable(Of Decimal)
	Public Property P_STATE1() As String
	Public Property P_STATE2() As String
	Public Property P_STATEID1() As String
	Public Property P_STATEID2() As String
	Public Property STATEINC1() As Nullable(Of Decimal)
	Public Property STATEINC2() As Nullable(Of Decimal)
	''' <summary>
	''' IsVoid and IsCorrected are independent, and nothing here stops both from being True.
	''' </summary>
	Public Property IsVoid() As Boolean
	Public Property IsCorrected() As Boolean
End Class
