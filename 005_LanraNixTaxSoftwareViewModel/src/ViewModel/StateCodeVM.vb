Namespace ViewModel

    ''' <summary>
    ''' The state IDs of a payer (table StateCode).
    ''' </summary>
    Public Class StateCodeVM
        ''' <summary>
        ''' The payer's Filer.Id (spelled with a lower-case L, as the callers use it).
        ''' </summary>
        Public Property Filerld As Integer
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
            Throw New NotImplementedException("Payers: payer state IDs")
        End Function

        ''' <summary>
        ''' The payer's row for a state (column StateID); an empty table when there is none.
        ''' </summary>
        Public Function GetStateByStateCode(stateCode As String, filerId As Integer) As DataTable
            Throw New NotImplementedException("Payers: payer state IDs")
        End Function

        Public Sub SaveStateCode()
            Throw New NotImplementedException("Payers: payer state IDs")
        End Sub

        Public Sub UpdateStateCode()
            Throw New NotImplementedException("Payers: payer state IDs")
        End Sub

        Public Sub UpdateStateIdTaxForms()
            Throw New NotImplementedException("Payers: payer state IDs")
        End Sub

        Public Sub Delete()
            Throw New NotImplementedException("Payers: payer state IDs")
        End Sub
    End Class
End Namespace
