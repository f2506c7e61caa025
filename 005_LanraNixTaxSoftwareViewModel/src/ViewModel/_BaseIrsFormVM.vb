Namespace ViewModel

    ''' <summary>
    ''' Shared base of the IRS form view models. DtFiler holds the payer row and DtTax the
    ''' recipient (and form) row of the form being edited.
    ''' </summary>
    Public MustInherit Class _BaseIrsFormVM
        Inherits _BaseVM

        Public Shared DtFiler As New DataTable
        Public Shared DtTax As New DataTable

        Public Property RecipientId As Integer
        ''' <summary>ClientId of the form row; empty for a new form.</summary>
        Public Property TransId As String = String.Empty
        Public Property currFilerId As Integer
        Public Property StrFolder As String = "Instructions"

    End Class

End Namespace
