Namespace ViewModel

    ''' <summary>
    ''' Excel import of the recipients list.
    ''' </summary>
    Public Class ExcelImportRecipient
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "Recipients List")
        End Sub
    End Class
End Namespace
