Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-A.
    ''' </summary>
    Public Class ExcelImport1099AVM
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-A")
        End Sub
    End Class
End Namespace
