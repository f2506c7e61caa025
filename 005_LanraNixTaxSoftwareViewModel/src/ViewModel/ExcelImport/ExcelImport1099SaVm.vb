Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-SA.
    ''' </summary>
    Public Class ExcelImport1099SaVm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-SA")
        End Sub
    End Class
End Namespace
