Namespace ViewModel

    ''' <summary>
    ''' A recipient (Recipient + BusinessEntity) of a payer.
    ''' </summary>
    Public Class RecipientVM
        Inherits BaseBusinessEntityVm

        Public Sub New()
        End Sub

        ''' <summary>
        ''' A new recipient of parentFiler for id 0, else recipient id.
        ''' </summary>
        Public Sub New(host As MdiHostVM, parentFiler As FilerVm, id As Integer)
            ParentFilerVm = parentFiler
            If id <> 0 Then
                Throw New NotImplementedException("Payers: view or edit a recipient")
            End If
        End Sub

        Public Property ParentFilerVm As FilerVm
        Public Property ParentCompany As String
        Public Property PersonNameFirst As String
        Public Property PersonNameMiddle As String
        Public Property PersonNameLast As String
        Public Property PersonNameSuffix As String
        Public Property Email As String
        ''' <summary>
        ''' The account number.
        ''' </summary>
        Public Property ControlId As String
        ''' <summary>
        ''' "tin first last alt", trimmed.
        ''' </summary>
        Public Property Description As String

        ''' <summary>
        ''' The person's full name, or EntityName2 when there is no person name.
        ''' </summary>
        Public ReadOnly Property AllName As String
            Get
                Dim name = String.Join(" ", {PersonNameFirst, PersonNameMiddle, PersonNameLast, PersonNameSuffix}.
                                       Where(Function(p) Not String.IsNullOrWhiteSpace(p)))
                Return If(name = String.Empty, If(EntityName2, String.Empty), name)
            End Get
        End Property

        ''' <summary>
        ''' "TIN-name"; never Nothing.
        ''' </summary>
        Public ReadOnly Property TaxIdAndEntityName As String
            Get
                Return If(TaxId, String.Empty) & "-" & AllName
            End Get
        End Property

        ''' <summary>
        ''' EntityName2 or ""; never Nothing.
        ''' </summary>
        Public ReadOnly Property AvailableCompanyName As String
            Get
                Return If(EntityName2, String.Empty)
            End Get
        End Property

        ''' <summary>
        ''' The BusinessEntity rows of recipients whose TaxId is this encrypted TIN; never Nothing.
        ''' </summary>
        Public Function GetRecipientByTaxId(encryptedTaxId As String) As DataTable
            Throw New NotImplementedException("Payers: add a recipient")
        End Function

        Public Overrides Function Update() As Dictionary(Of String, String)
            Throw New NotImplementedException("Payers: add or edit a recipient")
        End Function

        Public Overrides Sub Delete()
            Throw New NotImplementedException("Payers: delete a recipient")
        End Sub
    End Class
End Namespace
