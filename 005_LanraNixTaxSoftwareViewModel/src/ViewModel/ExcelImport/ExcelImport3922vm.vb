Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 3922.
    ''' </summary>
    Public Class ExcelImport3922vm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "3922")
        End Sub
    End Class
End Namespace
