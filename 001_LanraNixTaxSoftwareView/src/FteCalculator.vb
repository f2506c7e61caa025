''' <summary>
''' ACA full-time-equivalent employee calculator.
''' </summary>
Public Class FteCalculator
End Class
