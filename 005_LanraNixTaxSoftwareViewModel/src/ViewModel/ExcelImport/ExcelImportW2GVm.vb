Namespace ViewModel

    ''' <summary>
    ''' Excel import of form W-2G.
    ''' </summary>
    Public Class ExcelImportW2GVm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "W-2G")
        End Sub
    End Class
End Namespace
