Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-CAP.
    ''' </summary>
    Public Class ExcelImport1099CapVM
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-CAP")
        End Sub
    End Class
End Namespace
