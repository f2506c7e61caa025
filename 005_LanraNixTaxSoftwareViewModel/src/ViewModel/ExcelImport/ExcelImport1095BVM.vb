Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1095-B.
    ''' </summary>
    Public Class ExcelImport1095BVM
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1095-B")
        End Sub
    End Class
End Namespace
