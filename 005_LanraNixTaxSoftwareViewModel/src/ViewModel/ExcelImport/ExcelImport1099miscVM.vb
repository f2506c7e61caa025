Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-MISC.
    ''' </summary>
    Public Class ExcelImport1099miscVM
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-MISC")
        End Sub
    End Class
End Namespace
