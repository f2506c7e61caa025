Namespace ViewModel

    ''' <summary>
    ''' Checks of a formatted SSN or EIN.
    ''' </summary>
    Public Class ValidationTaxId
        ''' <summary>
        ''' isFormLink applies the W-2 SSN rules as well.
        ''' </summary>
        Public Shared Function isValidTaxId(taxId As String, isSsn As Boolean, isFormLink As Boolean) As Boolean
            Throw New NotImplementedException("Payers: validate a payer or recipient")
        End Function
    End Class
End Namespace
