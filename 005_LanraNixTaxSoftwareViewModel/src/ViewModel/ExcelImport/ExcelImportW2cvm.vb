Namespace ViewModel

    ''' <summary>
    ''' Excel import of form W-2C.
    ''' </summary>
    Public Class ExcelImportW2cvm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "W-2C")
        End Sub
    End Class
End Namespace
