''' <summary>
''' Records a filing entry keyed by filer, tax form and years, with IsFiled as a plain flag.
''' </summary>
Public Class LogEFile
  Public Property Id As Long
  Public Property FilerId As Integer
  Public Property TaxFormId As Integer
  Public Property FileIndicator As String
  Public Property TargetAgency As String
  Public Property TaxYear As Integer
  Public Property PayYear As Integer
  Public Property IsFiled As Boolean
End Class
