''' <summary>
''' Lookup row holding one form name string under a numeric Id.
''' </summary>
Public Class lkupIrsForm
  Public Property Id As Long
  Public Property IrsForm As String
End Class
