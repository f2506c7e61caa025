Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 5498-SA.
    ''' </summary>
    Public Class ExcelImport5498SaVM
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "5498-SA")
        End Sub
    End Class
End Namespace
