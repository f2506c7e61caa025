Namespace ViewModel

    ''' <summary>
    ''' Lists of e-filed recipients and of exported payers and recipients (EfileReport).
    ''' </summary>
    Public Class EfileReportVm

        Private Const Job As String = "E-file: lists"

        Public Sub New()
        End Sub

        Public Function GetFilterByFormType(ByVal formType As String) As DataTable
            Throw New NotImplementedException(Job)
        End Function

        Public Function GetExportedPayerList() As DataTable
            Throw New NotImplementedException(Job)
        End Function

        Public Function GetEmployeeEfileByFilter(ByVal formType As String, ByVal filterId As String) As DataTable
            Throw New NotImplementedException(Job)
        End Function

        Public Function GetExportedRecipientList(ByVal payerId As String) As DataTable
            Throw New NotImplementedException(Job)
        End Function

    End Class

End Namespace
