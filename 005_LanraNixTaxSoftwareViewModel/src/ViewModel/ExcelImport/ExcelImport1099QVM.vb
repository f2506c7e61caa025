Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-Q.
    ''' </summary>
    Public Class ExcelImport1099QVM
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-Q")
        End Sub
    End Class
End Namespace
