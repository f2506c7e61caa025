Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-G.
    ''' </summary>
    Public Class ExcelImport1099GVM
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-G")
        End Sub
    End Class
End Namespace
