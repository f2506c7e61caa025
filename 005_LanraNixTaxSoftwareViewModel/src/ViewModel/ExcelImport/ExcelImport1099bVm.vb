Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-B.
    ''' </summary>
    Public Class ExcelImport1099bVm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-B")
        End Sub
    End Class
End Namespace
