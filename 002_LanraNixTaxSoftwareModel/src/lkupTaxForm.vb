''' <summary>
''' Lookup row naming a tax form in whole, main and sub parts, with an optional parent or group Id.
''' </summary>
Public Class lkupTaxForm
  Public Property Id As Long
  Public Property Name As String
  Public Property NameMain As String
  Public Property NameSub As String
  Public Property ParentOrGroupFormId As Integer?
End Class
