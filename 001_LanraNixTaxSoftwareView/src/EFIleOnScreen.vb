''' <summary>
''' On-screen e-file instructions. TabControl1 holds the W-2/1099 steps and tabACA the ACA steps;
''' EfileForms moves the one not in use out of view.
''' </summary>
Public Class EFIleOnScreen
End Class
