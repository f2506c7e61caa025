Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1098.
    ''' </summary>
    Public Class ExcelImport1098Vm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1098")
        End Sub
    End Class
End Namespace
