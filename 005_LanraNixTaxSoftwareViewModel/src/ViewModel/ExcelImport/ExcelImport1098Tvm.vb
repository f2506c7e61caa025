Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1098-T.
    ''' </summary>
    Public Class ExcelImport1098Tvm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1098-T")
        End Sub
    End Class
End Namespace
