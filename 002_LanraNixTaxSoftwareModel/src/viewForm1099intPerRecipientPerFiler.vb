''' <summary>
''' Holds one flat row of interest-reporting data with no behavior; each member is an
''' auto-implemented property, so no field is checked, derived or kept consistent with another, and
''' values can be set in any order. Filer fields, recipient name and address fields, amounts and two
''' state entries share one instance. Every money amount is nullable Decimal, so an amount never set
''' stays Nothing, unlike an explicit zero, while flags such as IsVoid, IsCorrected and FINISHED
''' default to False. Fields ending in 1 and 2 hold two state entries side by side, and nothing here
''' requires the second to be filled.
''' </summary>
Public Class viewForm1099intPerRecipientPerFiler

    Public Property COMPFEDID() As Long

    Public Property P_NAME() As String

    Public Property P_NAME2() As String

    Public Property Location() As String

    Public Property FEDERALID() As String

    Public Property P_ADDRLN1() As String

    Public Property P_ADDRLN2() As String

    Public Property FilerCity() As String

    Public Property FilerState() As String

    Public Property Phone() As String

    Public Property R_SSN() As String

    Public Property R_FNAME() As String

    Public Property R_MNAME() As String

    Public Property R_LNAME() As String

    Public Property R_SUFFIX() As String

    Public Property R_NAME2() As String

    Public Property RecAddress1() As String

    Public Property RecAddress2() As String

    Public Property RecCity() As String

    Public Property RecState() As String

    Public Property PERSID() As Long

    Public Property ID_CLIENT() As String

    Public Property ACCT_NO() As String

    Public Property FATCA() As Boolean

    Public Property TIN_2() As Boolean


    Public Property PayerRTN() As String

    Public Property InterestIncome() As System.Nullable(Of Decimal)

    Public Property EarlyWithdrawal() As System.Nullable(Of Decimal)

    Public Property USSavingsAndTreas() As System.Nullable(Of Decimal)

    Public Property FederalIncome() As System.Nullable(Of Decimal)

    Public Property Investment() As System.Nullable(Of Decimal)

    Public Property ForeignTax() As System.Nullable(Of Decimal)

    Public Property ForeignOrUSpossession() As String

    Public Property TaxExempt() As System.Nullable(Of Decimal)

    Public Property SpecifiedPrivate() As System.Nullable(Of Decimal)
    Public Property MarketDiscount() As System.Nullable(Of Decimal)

    Public Property BondPremium() As System.Nullable(Of Decimal)


    Public Property BondPremiumOnTreasury() As System.Nullable(Of Decimal)

    Public Property BondPremiumOnTaxExempt() As System.Nullable(Of Decimal)


    Public Property TaxExemptAndCUSIPNo() As String

    Public Property State1() As String

    Public Property State2() As String

    Public Property StateIDNo1() As String

    Public Property StateIDNo2() As String

    Public Property StateTaxWithheld1() As System.Nullable(Of Decimal)

    Public Property StateTaxWithheld2() As System.Nullable(Of Decimal)

    Public Property IsVoid() As Boolean

    Public Property IsCorrected() As Boolean

    Public Property FINISHED() As Boolean

End Class
