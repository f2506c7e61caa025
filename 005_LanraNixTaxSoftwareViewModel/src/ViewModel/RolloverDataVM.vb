Imports System.Configuration
Imports System.IO
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' Import of last year's payers and recipients; the import itself is in BaseFormPopup.
    ''' </summary>
    Public Class RolloverDataVM
        Inherits BaseFormPopup

        ''' <summary>
        ''' Last year's data file to offer at start, or "NoAction" when the import was done or
        ''' declined (Setting.Status set) or no file is found. The folder is Setting's
        ''' PriorVersion_DirectoryName, else the one last year's program recorded on exit.
        ''' </summary>
        Public Function CheckLastYearDataImport() As String
            Dim connectionString = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ConnectionString
            Dim dt = DBUtils.ExecuteSQLiteDataset(connectionString, QueryBuilder.GetApplicationSettings()).Tables(0)
            If dt.Rows.Count = 0 OrElse dt.Rows(0)("Status").ToString().Trim() <> String.Empty Then Return "NoAction"
            Dim priorYear = CStr(_BaseVM.SoftwareTaxYear - 1)
            Dim folder = dt.Rows(0)("PriorVersion_DirectoryName").ToString()
            If folder = String.Empty Then folder = GetSetting("LanraNix", "DataPath", priorYear, "")
            If folder = String.Empty Then Return "NoAction"
            Dim file = Path.Combine(folder, "TaxSoftware_" & priorYear & ".db")
            If IO.File.Exists(file) Then Return file
            Return "NoAction"
        End Function

    End Class

End Namespace
