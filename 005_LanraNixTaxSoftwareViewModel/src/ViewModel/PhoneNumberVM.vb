Namespace ViewModel

    ''' <summary>
    ''' A phone number of a payer or recipient (BusinessEntity.Phone).
    ''' </summary>
    Public Class PhoneNumberVM
        Public Property Number As String = String.Empty
    End Class
End Namespace
