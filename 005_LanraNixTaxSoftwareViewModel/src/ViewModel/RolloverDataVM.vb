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
            Dim dt = GetTable(QueryBuilder.GetApplicationSettings(), Nothing)
            If dt.Rows.Count = 0 OrElse dt.Rows(0)("Status").ToString().Trim() <> String.Empty Then Return "NoAction"
            Dim file = FindPriorYearFile()
            If file = String.Empty Then Return "NoAction"
            Return file
        End Function

    End Class

End Namespace
