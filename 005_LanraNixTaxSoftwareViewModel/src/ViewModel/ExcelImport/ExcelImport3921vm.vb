Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 3921.
    ''' </summary>
    Public Class ExcelImport3921vm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "3921")
        End Sub
    End Class
End Namespace
