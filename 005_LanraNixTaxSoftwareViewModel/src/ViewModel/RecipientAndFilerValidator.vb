Namespace ViewModel

    ''' <summary>
    ''' Required-field checks of the payer/recipient dialog. An empty dictionary means valid.
    ''' </summary>
    Public Class RecipientAndFilerValidator
        Public Function PayerValid(vm As BaseBusinessEntityVm, formType As String) As Dictionary(Of String, String)
            Throw New NotImplementedException("Payers: validate a payer or recipient")
        End Function

        Public Function RecipientValid(vm As BaseBusinessEntityVm, formType As String) As Dictionary(Of String, String)
            Throw New NotImplementedException("Payers: validate a payer or recipient")
        End Function
    End Class
End Namespace
