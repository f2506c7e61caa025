Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1098.
    ''' </summary>
    Public Class ExcelImport1098Vm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer)
        End Sub
    End Class
End Namespace
