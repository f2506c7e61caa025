''' <summary>
''' Lookup row pairing an EIN prefix string with a location string.
''' </summary>
Public Class lkupEinValidPrefix
  Public Property Id As Long
  Public Property EinPrefix As String
  Public Property Location As String
End Class
