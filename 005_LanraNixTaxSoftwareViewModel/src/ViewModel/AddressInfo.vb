Namespace ViewModel

    ''' <summary>
    ''' The address of a payer or recipient (the Address* columns of BusinessEntity).
    ''' </summary>
    Public Class AddressInfo
        Public Property AddressLine1 As String = String.Empty
        Public Property AddressLine2 As String = String.Empty
        Public Property City As String = String.Empty
        Public Property StateOrProvince As String = String.Empty
        Public Property PostalCode As String = String.Empty
        ''' <summary>
        ''' A lkupCountry.Code.
        ''' </summary>
        Public Property CountryCode As String = String.Empty

        ''' <summary>
        ''' The address of a row with the Address* columns of BusinessEntity.
        ''' </summary>
        Public Shared Function FromRow(row As DataRow) As AddressInfo
            Return New AddressInfo() With {
                .AddressLine1 = row("AddressStreetLine1").ToString(),
                .AddressLine2 = row("AddressStreetLine2").ToString(),
                .City = row("AddressCity").ToString(),
                .StateOrProvince = row("AddressStateOrProvince").ToString(),
                .PostalCode = row("AddressPostalCode").ToString(),
                .CountryCode = row("AddressCountryCode").ToString()}
        End Function

        ''' <summary>
        ''' Line 1, then ", " and line 2 when there is one.
        ''' </summary>
        Public ReadOnly Property AddressLines1and2 As String
            Get
                If String.IsNullOrEmpty(AddressLine2) Then
                    Return AddressLine1
                End If
                Return AddressLine1 & ", " & AddressLine2
            End Get
        End Property

        ''' <summary>
        ''' "City, State, Postal"; all empty gives ", , ", which FilerUC tests for.
        ''' </summary>
        Public ReadOnly Property CityProvincePostal As String
            Get
                Return City & ", " & StateOrProvince & ", " & PostalCode
            End Get
        End Property
    End Class

    ''' <summary>
    ''' One lkupStateOrProvince row, an item of MdiHostVM.ListOfStatesOrProvinces.
    ''' </summary>
    Public Class StateOrProvinceInfo
        Public Property CountryCode As String
        ''' <summary>
        ''' lkupStateOrProvince.StateOrProvinceCode.
        ''' </summary>
        Public Property Code As String
        Public Property Name As String
    End Class
End Namespace
