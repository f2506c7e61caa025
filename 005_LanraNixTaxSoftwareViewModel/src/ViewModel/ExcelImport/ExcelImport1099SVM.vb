Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-S.
    ''' </summary>
    Public Class ExcelImport1099SVM
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-S")
        End Sub
    End Class
End Namespace
