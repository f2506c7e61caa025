Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 5498-ESA.
    ''' </summary>
    Public Class ExcelImport5498EsaVM
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "5498-ESA")
        End Sub
    End Class
End Namespace
