Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-DIV.
    ''' </summary>
    Public Class ExcelImport1099DivVm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-DIV")
        End Sub
    End Class
End Namespace
