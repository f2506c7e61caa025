''' <summary>
''' Lookup row for a state or province, holding both codes and a reference to its country object.
''' </summary>
Public Class lkupStateOrProvince
    Public Property Id As Long
    Public Property CountryCode As String
    Public Property StateOrProvinceCode As String
    Public Property Name As String
    Public Property IrsStateCode As String
    Public Overridable Property lkupCountry As lkupCountry
End Class
