Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-R.
    ''' </summary>
    Public Class ExcelImport1099RVM
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-R")
        End Sub
    End Class
End Namespace
