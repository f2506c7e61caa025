Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1098-E.
    ''' </summary>
    Public Class ExcelImport1098EVM
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1098-E")
        End Sub
    End Class
End Namespace
