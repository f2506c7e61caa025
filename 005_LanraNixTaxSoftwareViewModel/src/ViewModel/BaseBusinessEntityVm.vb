Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' One BusinessEntity row with its Filer or Recipient row; the base of FilerVm and RecipientVM.
    ''' </summary>
    Public MustInherit Class BaseBusinessEntityVm
        Inherits _BaseVM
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

        ''' <summary>
        ''' Reads the BusinessEntity columns shared by payers and recipients; the TIN is decrypted.
        ''' </summary>
        Protected Sub LoadEntity(row As DataRow)
            TaxId = DataEncryption.Decrypt(row("TaxId").ToString())
            IsTaxIdSsn = IsTrue(row("IsTaxIdSSN"))
            OfficeLocationCode = row("CompOfficeCode").ToString()
            EntityName1 = row("EntityName1").ToString()
            EntityName2 = row("EntityName2").ToString()
            EntityAddress = AddressInfo.FromRow(row)
            Phone = New PhoneNumberVM() With {.Number = row("Phone").ToString()}
        End Sub

        ''' <summary>
        ''' The parameters of the shared BusinessEntity columns (not @Id); the TIN is encrypted.
        ''' </summary>
        Protected Function EntityParameters() As List(Of SQLiteParameter)
            Return New List(Of SQLiteParameter) From {
                New SQLiteParameter("@EntityName1", EntityName1),
                New SQLiteParameter("@EntityName2", EntityName2),
                New SQLiteParameter("@TaxId", DataEncryption.Encrypt(TaxId)),
                New SQLiteParameter("@IsTaxIdSSN", IsTaxIdSsn),
                New SQLiteParameter("@CompOfficeCode", OfficeLocationCode),
                New SQLiteParameter("@AddressStreetLine1", EntityAddress.AddressLine1),
                New SQLiteParameter("@AddressStreetLine2", EntityAddress.AddressLine2),
                New SQLiteParameter("@AddressCity", EntityAddress.City),
                New SQLiteParameter("@AddressStateOrProvince", EntityAddress.StateOrProvince),
                New SQLiteParameter("@AddressPostalCode", EntityAddress.PostalCode),
                New SQLiteParameter("@AddressCountryCode", EntityAddress.CountryCode),
                New SQLiteParameter("@Phone", Phone.Number)}
        End Function
    End Class
End Namespace
