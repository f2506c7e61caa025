Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-LTC.
    ''' </summary>
    Public Class ExcelImport1099LtcVm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-LTC")
        End Sub
    End Class
End Namespace
