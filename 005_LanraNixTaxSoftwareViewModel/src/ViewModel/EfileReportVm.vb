Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' Lists of e-filed recipients and of exported payers and recipients (EfileReport).
    ''' </summary>
    Public Class EfileReportVm
        Inherits _BaseVM

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Payers (Id, EntityName1) with e-filed forms of the type.
        ''' </summary>
        Public Function GetFilterByFormType(ByVal formType As String) As DataTable
            Return GetTable(QueryBuilder.GetPayerByFormType(formType, 1), Nothing)
        End Function

        ''' <summary>
        ''' Payers (PId, PName) of the export list.
        ''' </summary>
        Public Function GetExportedPayerList() As DataTable
            Return GetTable(QueryBuilder.GetExportedPayerList(), Nothing)
        End Function

        ''' <summary>
        ''' The payer's e-filed forms of the type: TIN (decrypted), names and form type.
        ''' </summary>
        Public Function GetEmployeeEfileByFilter(ByVal formType As String, ByVal filterId As String) As DataTable
            Dim table = GetTable(QueryBuilder.GetEmployeeEfileByFilter(formType, CInt(filterId)), Nothing)
            For Each row As DataRow In table.Rows
                row("TIN") = DataEncryption.Decrypt(row("TIN").ToString())
            Next
            Return table
        End Function

        ''' <summary>
        ''' The exported recipients (TIN, Full Name, Alternate Name) of payer PId.
        ''' </summary>
        Public Function GetExportedRecipientList(ByVal payerId As String) As DataTable
            Return GetTable(QueryBuilder.GetExportedRecipientList(CInt(payerId)), Nothing)
        End Function

    End Class

End Namespace
