Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' One BusinessEntity row with its Filer or Recipient row; the base of FilerVm and RecipientVM.
    ''' </summary>
    Public MustInherit Class BaseBusinessEntityVm
        ''' <summary>
        ''' Filer.Id or Recipient.Id (not the BusinessEntity id); 0 for a new record.
        ''' </summary>
        Public Property Id As Integer
        ''' <summary>
        ''' The formatted TIN in plain text; it is stored encrypted.
        ''' </summary>
        Public Property TaxId As String
        Public Property IsTaxIdSsn As Boolean
        Public Property OfficeLocationCode As String
        Public Property EntityName1 As String
        Public Property EntityName2 As String
        Public Property EntityAddress As AddressInfo = New AddressInfo()
        Public Property Phone As PhoneNumberVM = New PhoneNumberVM()
        ''' <summary>
        ''' The caller's intent ("save" or "return"), copied from the payer/recipient dialog.
        ''' </summary>
        Public Property checkSave As String
        ''' <summary>
        ''' True when the dialog was opened from a W-2 screen.
        ''' </summary>
        Public Property IsFormLink As Boolean
        ''' <summary>
        ''' 1 when the caller must reload its list after the dialog closes.
        ''' </summary>
        Public Property reload As Integer
        Public Property IsDirty As Boolean

        ''' <summary>
        ''' Nothing for an empty TIN.
        ''' </summary>
        Public ReadOnly Property TaxIdFormatted As String
            Get
                Return StringUtil.GetFormattedTaxId(TaxId, IsTaxIdSsn)
            End Get
        End Property

        ''' <summary>
        ''' Saves the record; an empty dictionary means saved, otherwise the messages to show.
        ''' </summary>
        Public MustOverride Function Update() As Dictionary(Of String, String)

        Public MustOverride Sub Delete()
    End Class
End Namespace
