Namespace ViewModel

    ''' <summary>
    ''' The Excel import of recipients or of one tax form for a payer; one subclass per form.
    ''' </summary>
    Public MustInherit Class _BaseExcelImport
        Protected ReadOnly CurrentFilerVm As FilerVm

        Protected Sub New(filer As FilerVm)
            CurrentFilerVm = filer
        End Sub

        ''' <summary>
        ''' The tax year of imported W-2C forms.
        ''' </summary>
        Public Property CorrectedYear As String

        Public Sub CleanUpTempFolder()
            Throw New NotImplementedException("Import: import recipients or tax forms from Excel")
        End Sub

        ''' <summary>
        ''' Reads the header and count rows of the workbook's first sheet into dt; "" or an error text.
        ''' </summary>
        Public Function GetExcelData(fileName As String, count As Integer, ByRef dt As DataTable) As String
            Throw New NotImplementedException("Import: import recipients or tax forms from Excel")
        End Function

        Public Sub DeleteData()
            Throw New NotImplementedException("Import: import recipients or tax forms from Excel")
        End Sub

        Public Sub ValidateExcelData(dt As DataTable)
            Throw New NotImplementedException("Import: import recipients or tax forms from Excel")
        End Sub

        Public Sub GetImportErrorData(ByRef dtErr As DataTable)
            Throw New NotImplementedException("Import: import recipients or tax forms from Excel")
        End Sub

        Public Sub DeleteExcelErrorData(dt As DataTable)
            Throw New NotImplementedException("Import: import recipients or tax forms from Excel")
        End Sub

        Public Sub SaveToErrorExcel(dt As DataTable)
            Throw New NotImplementedException("Import: import recipients or tax forms from Excel")
        End Sub

        ''' <summary>
        ''' Overwrite: updates the payer's recipients with the same TIN, inserts the others.
        ''' </summary>
        Public Sub Modify(dt As DataTable)
            Throw New NotImplementedException("Import: import recipients or tax forms from Excel")
        End Sub

        ''' <summary>
        ''' Add: inserts the recipients.
        ''' </summary>
        Public Sub Update(dt As DataTable)
            Throw New NotImplementedException("Import: import recipients or tax forms from Excel")
        End Sub

        Public Sub PrepareData()
            Throw New NotImplementedException("Import: import recipients or tax forms from Excel")
        End Sub

        Public Sub UpdateTaxForm(dt As DataTable)
            Throw New NotImplementedException("Import: import recipients or tax forms from Excel")
        End Sub
    End Class
End Namespace
