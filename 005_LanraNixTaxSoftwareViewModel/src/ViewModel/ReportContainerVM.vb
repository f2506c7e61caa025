Namespace ViewModel

    ''' <summary>
    ''' Data of the report viewer. Callers set the Str* inputs and call LoadReport on an instance;
    ''' ReportContainer reads the Shared Dt (Table1) and Dt2 (Table2).
    ''' </summary>
    Public Class ReportContainerVM

        ''' <summary>Folder beside the exe that holds the .rdlc layouts.</summary>
        Public Shared ReadOnly ReportFolder As String = "Reports"

        Public Shared Property Dt As DataTable
        Public Shared Property Dt2 As DataTable

        Public Property StrTaxForm As String
        Public Property StrReport As String
        Public Property StrWhere As String
        Public Property StrSort As String

        Public Sub New()
        End Sub

        Public Sub LoadReport()
            Throw New NotImplementedException("Reports")
        End Sub

    End Class

End Namespace
