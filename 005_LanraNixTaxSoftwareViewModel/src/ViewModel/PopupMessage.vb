Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' The Preparer flags of the test-print and correction notices ("1" keeps showing a notice,
    ''' "0" hides it).
    ''' </summary>
    Public Class PopupMessage
        Inherits _BaseVM

        Public Sub New()
        End Sub

        ''' <summary>
        ''' A missing Preparer row counts as False, so the notice stays hidden until the row exists;
        ''' IsTrue reads the stored flag.
        ''' </summary>
        Public Function CheckTestPrint() As Boolean
            Dim row = GetPreparerRow()
            Return row IsNot Nothing AndAlso IsTrue(row("IsTestPrint"))
        End Function

        Public Function CheckCorrection() As Boolean
            Dim row = GetPreparerRow()
            Return row IsNot Nothing AndAlso IsTrue(row("isCorrectMessage"))
        End Function

        ''' <summary>
        ''' CInt turns "1" or "0" into the integer the query stores; any text that is not a number
        ''' throws InvalidCastException before the statement runs.
        ''' </summary>
        Public Sub UpdateTestPrintMsg(ByVal value As String)
            Execute(QueryBuilder.UpdateTestPrintMessage(), {New SQLiteParameter("@Value", CInt(value))})
        End Sub

        ''' <summary>
        ''' Same conversion as the test-print flag, written to the correction notice's column.
        ''' </summary>
        Public Sub UpdateCorrectMsg(ByVal value As String)
            Execute(QueryBuilder.UpdateCorrectionMessage(), {New SQLiteParameter("@Value", CInt(value))})
        End Sub

    End Class

End Namespace
