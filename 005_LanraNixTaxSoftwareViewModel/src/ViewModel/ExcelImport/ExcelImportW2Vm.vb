Namespace ViewModel

    ''' <summary>
    ''' Excel import of form W-2.
    ''' </summary>
    Public Class ExcelImportW2Vm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "W-2")
        End Sub
    End Class
End Namespace
