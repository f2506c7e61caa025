Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-PATR.
    ''' </summary>
    Public Class ExcelImport1099PatrVm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-PATR")
        End Sub
    End Class
End Namespace
