Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 5498.
    ''' </summary>
    Public Class ExcelImport5498VM
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "5498")
        End Sub
    End Class
End Namespace
