Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1095-C.
    ''' </summary>
    Public Class ExcelImport1095CVM
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1095-C")
        End Sub
    End Class
End Namespace
