Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' The state IDs of a payer (table StateCode).
    ''' </summary>
    Public Class StateCodeVM
        Inherits _BaseVM
        ''' <summary>
        ''' The payer's Filer.Id.
        ''' </summary>
        Public Property FilerId As Integer
        Public Property StateCode As String
        Public Property StateID As String
        ''' <summary>
        ''' StateCode.Id of the row to delete.
        ''' </summary>
        Public Property SId As Integer

        ''' <summary>
        ''' Columns Id, StateCode, StateID, FilerID of the payer's rows.
        ''' </summary>
        Public Function GetStateCode() As DataTable
            Return GetTable(QueryBuilder.GetStateCodesOfFiler(), {New SQLiteParameter("@FilerId", FilerId)})
        End Function

        ''' <summary>
        ''' The payer's row for a state (column StateID); an empty table when there is none.
        ''' </summary>
        Public Function GetStateByStateCode(stateCode As String, filerId As Integer) As DataTable
            Return GetTable(QueryBuilder.GetStateByStateCode(), {New SQLiteParameter("@StateCode", stateCode), New SQLiteParameter("@FilerId", filerId)})
        End Function

        Public Sub SaveStateCode()
            Execute(QueryBuilder.InsertStateCode(), StateParameters())
        End Sub

        Public Sub UpdateStateCode()
            Execute(QueryBuilder.UpdateStateCode(), StateParameters())
        End Sub

        Public Sub UpdateStateIdTaxForms()
            Execute(QueryBuilder.UpdateTaxTableWithStateId(), Nothing)
        End Sub

        Public Sub Delete()
            Execute(QueryBuilder.DeleteStateCode(), {New SQLiteParameter("@SId", SId)})
        End Sub

        Private Function StateParameters() As SQLiteParameter()
            Return {New SQLiteParameter("@StateCode", StateCode), New SQLiteParameter("@StateID", StateID), New SQLiteParameter("@FilerId", FilerId)}
        End Function
    End Class
End Namespace
