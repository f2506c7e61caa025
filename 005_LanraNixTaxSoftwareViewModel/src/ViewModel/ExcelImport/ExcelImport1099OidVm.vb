Namespace ViewModel

    ''' <summary>
    ''' Excel import of form 1099-OID.
    ''' </summary>
    Public Class ExcelImport1099OidVm
        Inherits _BaseExcelImport

        Public Sub New(filer As FilerVm)
            MyBase.New(filer, "1099-OID")
        End Sub
    End Class
End Namespace
