Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-C.
    ''' </summary>
    Public Class ExcelImport1099cVm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-C")
        End Sub
    End Class
End Namespace
