Namespace ViewModel

    ''' <summary>
    ''' Data of the e-file and export screen (EfileForms). The collect methods add their tables to
    ''' TableList (or TableListFor94C), which EfileProgress sends.
    ''' </summary>
    Public Class EfileFormsVM

        Private Const JobEfile As String = "E-file: send forms"
        Private Const JobExport As String = "E-file: export payers and recipients"

        Public Sub New()
        End Sub

        ''' <summary>Product code sent to the service: LL, LLXL, TFP or ACA.</summary>
        Public Property CdSoftware As String
        Public Property TableList As List(Of DataTable)
        Public Property TableListFor94C As List(Of DataTable)
        Public Property oldpayer As String
        ''' <summary>Form type, or "Payers_Recipients" for an export.</summary>
        Public Property SelectedItem As String
        ''' <summary>Payer id of a single-payer run, else "".</summary>
        Public Property SelectedValue As String
        ''' <summary>"False" suppresses the export message.</summary>
        Public Property efileStatus As String

        Public Function GetPayersToExport(ByVal mode As Integer) As DataTable
            Throw New NotImplementedException(JobExport)
        End Function

        Public Sub UpdateTemplateRelation(ByVal formType As String)
            Throw New NotImplementedException(JobEfile)
        End Sub

        Public Function GetFilerByFormType(ByVal formType As String, ByVal mode As Integer) As DataTable
            Throw New NotImplementedException(JobEfile)
        End Function

        Public Function GetEmployeeByFormType(ByVal formType As String, ByVal isEfile As Integer, ByVal filerId As String, ByVal sort As String) As DataTable
            Throw New NotImplementedException(JobEfile)
        End Function

        Public Function GetEmployeeToExport(ByVal isExport As Integer, ByVal filerId As String, ByVal sort As String) As DataTable
            Throw New NotImplementedException(JobExport)
        End Function

        Public Sub CollectRecipientsToExport(ByVal recipientId As String)
            Throw New NotImplementedException(JobExport)
        End Sub

        Public Sub CollectRecipientsOfPayerToExport(ByVal filerId As String)
            Throw New NotImplementedException(JobExport)
        End Sub

        Public Sub GetTaxDataByFilerFor94C(ByVal formType As String, ByVal filerId As String)
            Throw New NotImplementedException(JobEfile)
        End Sub

        Public Sub GetTaxDataByRecipient(ByVal formType As String, ByVal formId As String)
            Throw New NotImplementedException(JobEfile)
        End Sub

        Public Sub GetTaxDataByFiler(ByVal formType As String, ByVal filerId As String, ByVal isEfile As Integer)
            Throw New NotImplementedException(JobEfile)
        End Sub

        Public Sub GetRecipientToExport(ByVal recipientId As String)
            Throw New NotImplementedException(JobExport)
        End Sub

        Public Sub GetSinglePayerToExport(ByVal filerId As String, ByVal isExport As Integer)
            Throw New NotImplementedException(JobExport)
        End Sub

        Public Sub GetRecipientsOfPayersToExport(ByVal filerId As String, ByVal isExport As Integer)
            Throw New NotImplementedException(JobExport)
        End Sub

        Public Sub ResetExport(ByVal tables As List(Of DataTable))
            Throw New NotImplementedException(JobExport)
        End Sub

        Public Sub Reset(ByVal tables As List(Of DataTable), ByVal formType As String, ByVal payerId As String)
            Throw New NotImplementedException(JobEfile)
        End Sub

        Public Sub UpdateOptionToEfile(ByVal value As String)
            Throw New NotImplementedException(JobExport)
        End Sub

    End Class

End Namespace
