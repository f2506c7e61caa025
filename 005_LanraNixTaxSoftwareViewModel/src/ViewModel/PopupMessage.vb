Namespace ViewModel

    ''' <summary>
    ''' The Preparer flags of the test-print and correction notices ("1" keeps showing a notice,
    ''' "0" hides it).
    ''' </summary>
    Public Class PopupMessage

        Private Const Job As String = "Printing: tax forms"

        Public Sub New()
        End Sub

        Public Function CheckTestPrint() As Boolean
            Throw New NotImplementedException(Job)
        End Function

        Public Function CheckCorrection() As Boolean
            Throw New NotImplementedException(Job)
        End Function

        Public Sub UpdateTestPrintMsg(ByVal value As String)
            Throw New NotImplementedException(Job)
        End Sub

        Public Sub UpdateCorrectMsg(ByVal value As String)
            Throw New NotImplementedException(Job)
        End Sub

    End Class

End Namespace
