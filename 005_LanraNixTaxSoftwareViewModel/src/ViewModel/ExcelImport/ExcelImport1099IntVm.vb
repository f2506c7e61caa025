Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-INT.
    ''' </summary>
    Public Class ExcelImport1099IntVm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-INT")
        End Sub
    End Class
End Namespace
