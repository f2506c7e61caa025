Partial Public Class QueryBuilder
    ''' <summary>
    ''' The single Preparer row, with PartnerSite and PartnerName of the SoftwareProductKey row whose
    ''' CodeNumber is the preparer's ProductKey (empty when no key matches).
    ''' </summary>
    Public Shared Function GetPreparer() As String
        Return "SELECT p.*, k.PartnerSite, k.PartnerName FROM Preparer p
                LEFT JOIN SoftwareProductKey k ON k.CodeNumber = p.ProductKey
                ORDER BY p.Id LIMIT 1;"
    End Function

    ''' <summary>
    ''' Parameters @InstallGuid, @Userid, @ErrorLink, @UserEmail, @IsAccountCreated.
    ''' </summary>
    Public Shared Function UpdateGUID() As String
        Return "UPDATE Preparer SET InstallGuid = @InstallGuid, UserId = @Userid, ErrorLink = @ErrorLink,
                PreparerEmail = @UserEmail, IsAccountCreated = @IsAccountCreated;"
    End Function

    ''' <summary>
    ''' Parameter @IsUsed.
    ''' </summary>
    Public Shared Function UpdatePreparer() As String
        Return "UPDATE Preparer SET IsUsed = @IsUsed;"
    End Function

    ''' <summary>
    ''' Code and Name of every country not marked deleted, ordered by name.
    ''' </summary>
    Public Shared Function GetCountryCode() As String
        Return "SELECT Code, Name FROM lkupCountry WHERE IFNULL(IsDelete, '') <> '1' ORDER BY Name;"
    End Function

    ''' <summary>
    ''' The country whose code (or name) is @CountryCode; no row when unknown.
    ''' </summary>
    Public Shared Function GetCountryName() As String
        Return "SELECT Code, Name FROM lkupCountry WHERE Code = @CountryCode OR Name = @CountryCode;"
    End Function

    ''' <summary>
    ''' Code and Name of the countries ACA forms allow, ordered by name.
    ''' </summary>
    Public Shared Function GetACACountryCode() As String
        Return "SELECT Code, Name FROM ACACountry ORDER BY Name;"
    End Function

    ''' <summary>
    ''' The ACA country whose code (or name) is @CountryCode; no row means ACA forms are not allowed.
    ''' </summary>
    Public Shared Function GetACACountryName() As String
        Return "SELECT Code, Name FROM ACACountry WHERE Code = @CountryCode OR Name = @CountryCode;"
    End Function

    ''' <summary>
    ''' The ACA country @CountryCode when a self-filing payer may file ACA forms there; else no row.
    ''' </summary>
    Public Shared Function GetACASelfCountryName() As String
        Return "SELECT Code, Name FROM ACACountry WHERE Code = @CountryCode AND IsSelfFiling = 1;"
    End Function

    ''' <summary>
    ''' The US state and territory codes, in column StateOrProvinceCode.
    ''' </summary>
    Public Shared Function GetUsStateCodeList() As String
        Return "SELECT StateOrProvinceCode FROM lkupStateOrProvince WHERE CountryCode = 'US' ORDER BY StateOrProvinceCode;"
    End Function

    ''' <summary>
    ''' One row: W298tcount = the number of W-2 and 1098-T forms of recipient @RecipientId.
    ''' </summary>
    Public Shared Function GetW298TFormByRecipient() As String
        Return "SELECT (SELECT COUNT(*) FROM IrsFormDataW2 WHERE RecipientId = @RecipientId)
                + (SELECT COUNT(*) FROM IrsFormData1098t WHERE RecipientId = @RecipientId) AS W298tcount;"
    End Function

    ''' <summary>
    ''' Deletes every recipient form of the recipients of payer @FilerId.
    ''' </summary>
    Public Shared Function DeleteAllFormsByFiler() As String
        Return String.Join(vbCrLf, RecipientFormTables.Select(Function(t) "DELETE FROM " & t & " WHERE RecipientId IN (SELECT Id FROM Recipient WHERE FilerId = @FilerId);"))
    End Function

    ''' <summary>
    ''' Deletes the recipients of payer @FilerId together with their BusinessEntity rows. The
    ''' foreign keys are checked at commit, so the entities can go before the rows pointing at them.
    ''' </summary>
    Public Shared Function UpdateRecipientEntity() As String
        Return "PRAGMA defer_foreign_keys = ON;
                DELETE FROM BusinessEntity WHERE Id IN (SELECT RecipientEntityId FROM Recipient WHERE FilerId = @FilerId);
                DELETE FROM Recipient WHERE FilerId = @FilerId;"
    End Function

    ''' <summary>
    ''' Deletes the Recipient rows of payer @FilerId.
    ''' </summary>
    Public Shared Function DeleteRecipientsOfFiler() As String
        Return "DELETE FROM Recipient WHERE FilerId = @FilerId;"
    End Function
End Class
