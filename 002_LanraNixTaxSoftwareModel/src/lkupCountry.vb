' Lookup row for a country that owns a collection of its states or provinces.
Imports System.Collections.Generic

Public Class lkupCountry

  Public Sub New()
    ' Starting with an empty set means a new country never has a null collection to add to.
    Me.lkupStateOrProvinces = New HashSet(Of lkupStateOrProvince)
  End Sub

  Public Property Id As Integer
  Public Property Code As String
  Public Property Name As String
  Public Property IsDelete As String


  Public Overridable Property lkupStateOrProvinces As ICollection(Of lkupStateOrProvince)
End Class
