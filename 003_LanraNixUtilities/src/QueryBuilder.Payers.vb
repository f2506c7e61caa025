Partial Public Class QueryBuilder
    ''' <summary>
    ''' The recipient form tables (column RecipientId).
    ''' </summary>
    Private Shared ReadOnly RecipientFormTables As String() = {"IrsFormData1095B", "IrsFormData1095C", "IrsFormData1098",
        "IrsFormData1098E", "IrsFormData1098t", "IrsFormData1099A", "IrsFormData1099b", "IrsFormData1099c", "IrsFormData1099Cap",
        "IrsFormData1099Div", "IrsFormData1099G", "IrsFormData1099Int", "IrsFormData1099Ltc", "IrsFormData1099Misc",
        "IrsFormData1099Oid", "IrsFormData1099Patr", "IrsFormData1099Q", "IrsFormData1099R", "IrsFormData1099S",
        "IrsFormData1099Sa", "IrsFormData3921", "IrsFormData3922", "IrsFormData5498", "IrsFormData5498Esa",
        "IrsFormData5498Sa", "IrsFormDataW2", "IrsFormDataW2c", "IrsFormDataW2g"}

    ''' <summary>
    ''' CountryCode, Code and Name of every state or province.
    ''' </summary>
    Public Shared Function GetStatesOrProvinces() As String
        Return "SELECT CountryCode, StateOrProvinceCode AS Code, Name FROM lkupStateOrProvince ORDER BY Name;"
    End Function

    ''' <summary>
    ''' Every payer: FilerRowId (Filer.Id) and its BusinessEntity columns, ordered by name.
    ''' </summary>
    Public Shared Function GetPayers() As String
        Return "SELECT f.Id AS FilerRowId, be.* FROM Filer f INNER JOIN BusinessEntity be ON be.Id = f.FilerEntityId
                ORDER BY be.EntityName1, be.CompOfficeCode;"
    End Function

    ''' <summary>
    ''' Payer @FilerId: FilerRowId and its BusinessEntity columns; no row when it does not exist.
    ''' </summary>
    Public Shared Function GetPayerById() As String
        Return "SELECT f.Id AS FilerRowId, be.* FROM Filer f INNER JOIN BusinessEntity be ON be.Id = f.FilerEntityId
                WHERE f.Id = @FilerId;"
    End Function

    ''' <summary>
    ''' The recipients of payer @FilerId: RecipientRowId, FilerId and their BusinessEntity columns.
    ''' </summary>
    Public Shared Function GetRecipientsOfPayer() As String
        Return "SELECT r.Id AS RecipientRowId, r.FilerId, be.* FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                WHERE r.FilerId = @FilerId ORDER BY be.PersNameLast, be.PersNameFirst, be.EntityName2, r.Id;"
    End Function

    ''' <summary>
    ''' Recipient @RecipientId: RecipientRowId, FilerId and its BusinessEntity columns.
    ''' </summary>
    Public Shared Function GetRecipientById() As String
        Return "SELECT r.Id AS RecipientRowId, r.FilerId, be.* FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                WHERE r.Id = @RecipientId;"
    End Function

    ''' <summary>
    ''' The BusinessEntity rows of the recipients whose (encrypted) TaxId is @TaxId, oldest first.
    ''' </summary>
    Public Shared Function GetRecipientByTaxId() As String
        Return "SELECT be.* FROM BusinessEntity be INNER JOIN Recipient r ON r.RecipientEntityId = be.Id
                WHERE be.TaxId = @TaxId ORDER BY r.Id;"
    End Function

    ''' <summary>
    ''' Inserts a payer's BusinessEntity and Filer rows; one row: Id = the new Filer.Id.
    ''' </summary>
    Public Shared Function InsertPayer() As String
        Return "INSERT INTO BusinessEntity (EntityType, EntityName1, EntityName2, TaxId, IsTaxIdSSN, CompOfficeCode,
                    AddressStreetLine1, AddressStreetLine2, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode,
                    Phone, Fax, CompContactName, CompContactEmail, CompKindOfPayer, CompKindOfEmployer)
                VALUES ('Filer', @EntityName1, @EntityName2, @TaxId, @IsTaxIdSSN, @CompOfficeCode,
                    @AddressStreetLine1, @AddressStreetLine2, @AddressCity, @AddressStateOrProvince, @AddressPostalCode, @AddressCountryCode,
                    @Phone, @Fax, @CompContactName, @CompContactEmail, @CompKindOfPayer, @CompKindOfEmployer);
                INSERT INTO Filer (FilerEntityId) VALUES (last_insert_rowid());
                SELECT last_insert_rowid() AS Id;"
    End Function

    ''' <summary>
    ''' Updates the BusinessEntity row of payer @Id; same parameters as InsertPayer.
    ''' </summary>
    Public Shared Function UpdatePayer() As String
        Return "UPDATE BusinessEntity SET EntityName1 = @EntityName1, EntityName2 = @EntityName2, TaxId = @TaxId, IsTaxIdSSN = @IsTaxIdSSN,
                    CompOfficeCode = @CompOfficeCode, AddressStreetLine1 = @AddressStreetLine1, AddressStreetLine2 = @AddressStreetLine2,
                    AddressCity = @AddressCity, AddressStateOrProvince = @AddressStateOrProvince, AddressPostalCode = @AddressPostalCode,
                    AddressCountryCode = @AddressCountryCode, Phone = @Phone, Fax = @Fax, CompContactName = @CompContactName,
                    CompContactEmail = @CompContactEmail, CompKindOfPayer = @CompKindOfPayer, CompKindOfEmployer = @CompKindOfEmployer
                WHERE Id = (SELECT FilerEntityId FROM Filer WHERE Id = @Id);"
    End Function

    ''' <summary>
    ''' Inserts a recipient's BusinessEntity and Recipient rows under payer @FilerId; one row: Id =
    ''' the new Recipient.Id.
    ''' </summary>
    Public Shared Function InsertRecipient() As String
        Return "INSERT INTO BusinessEntity (EntityType, EntityName1, EntityName2, TaxId, IsTaxIdSSN, CompOfficeCode,
                    AddressStreetLine1, AddressStreetLine2, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode,
                    Phone, EMail, Description, PersNameFirst, PersNameMiddle, PersNameLast, PersNameSuffix, ControlId)
                VALUES ('Recipient', @EntityName1, @EntityName2, @TaxId, @IsTaxIdSSN, @CompOfficeCode,
                    @AddressStreetLine1, @AddressStreetLine2, @AddressCity, @AddressStateOrProvince, @AddressPostalCode, @AddressCountryCode,
                    @Phone, @EMail, @Description, @PersNameFirst, @PersNameMiddle, @PersNameLast, @PersNameSuffix, @ControlId);
                INSERT INTO Recipient (RecipientEntityId, FilerId) VALUES (last_insert_rowid(), @FilerId);
                SELECT last_insert_rowid() AS Id;"
    End Function

    ''' <summary>
    ''' Updates the BusinessEntity row of recipient @Id; same parameters as InsertRecipient.
    ''' </summary>
    Public Shared Function UpdateRecipient() As String
        Return "UPDATE BusinessEntity SET EntityName1 = @EntityName1, EntityName2 = @EntityName2, TaxId = @TaxId, IsTaxIdSSN = @IsTaxIdSSN,
                    CompOfficeCode = @CompOfficeCode, AddressStreetLine1 = @AddressStreetLine1, AddressStreetLine2 = @AddressStreetLine2,
                    AddressCity = @AddressCity, AddressStateOrProvince = @AddressStateOrProvince, AddressPostalCode = @AddressPostalCode,
                    AddressCountryCode = @AddressCountryCode, Phone = @Phone, EMail = @EMail, Description = @Description,
                    PersNameFirst = @PersNameFirst, PersNameMiddle = @PersNameMiddle, PersNameLast = @PersNameLast,
                    PersNameSuffix = @PersNameSuffix, ControlId = @ControlId
                WHERE Id = (SELECT RecipientEntityId FROM Recipient WHERE Id = @Id);"
    End Function

    ''' <summary>
    ''' Deletes recipient @RecipientId: its forms, notes, Recipient and BusinessEntity rows.
    ''' </summary>
    Public Shared Function DeleteRecipient() As String
        Return String.Join(vbCrLf, RecipientFormTables.Select(Function(t) "DELETE FROM " & t & " WHERE RecipientId = @RecipientId;")) & "
                PRAGMA defer_foreign_keys = ON;
                DELETE FROM BusinessEntityNote WHERE BusinessEntityId = (SELECT RecipientEntityId FROM Recipient WHERE Id = @RecipientId);
                DELETE FROM BusinessEntity WHERE Id = (SELECT RecipientEntityId FROM Recipient WHERE Id = @RecipientId);
                DELETE FROM Recipient WHERE Id = @RecipientId;"
    End Function

    ''' <summary>
    ''' After DeleteAllFormsByFiler and UpdateRecipientEntity: deletes the note, state IDs, payer-level
    ''' forms and import errors of payer @FilerId, then its BusinessEntity and Filer rows.
    ''' </summary>
    Public Shared Function DeletePayer() As String
        Return "PRAGMA defer_foreign_keys = ON;
                DELETE FROM BusinessEntityNote WHERE BusinessEntityId IN (SELECT FilerEntityId FROM Filer WHERE Id = @FilerId);
                DELETE FROM StateCode WHERE FilerID = @FilerId;
                DELETE FROM IrsFormData1096 WHERE FilerId = @FilerId;
                DELETE FROM IrsFormDataW3 WHERE FilerId = @FilerId;
                DELETE FROM IrsFormDataW3C WHERE FilerId = @FilerId;
                DELETE FROM IrsFormW3c WHERE FilerId = @FilerId;
                DELETE FROM IrsFormData1094B WHERE FilerId = @FilerId;
                DELETE FROM IrsFormData1094C WHERE FilerId = @FilerId;
                DELETE FROM ErrorExcel WHERE FilerId = @FilerId;
                DELETE FROM BusinessEntity WHERE Id IN (SELECT FilerEntityId FROM Filer WHERE Id = @FilerId);
                DELETE FROM Filer WHERE Id = @FilerId;"
    End Function

    ''' <summary>
    ''' Deletes the notes of the recipients of payer @FilerId (before UpdateRecipientEntity).
    ''' </summary>
    Public Shared Function DeleteRecipientNotesOfFiler() As String
        Return "DELETE FROM BusinessEntityNote WHERE BusinessEntityId IN (SELECT RecipientEntityId FROM Recipient WHERE FilerId = @FilerId);"
    End Function

    ''' <summary>
    ''' One row when @EinPrefix (two digits) is a valid EIN prefix.
    ''' </summary>
    Public Shared Function GetEinPrefix() As String
        Return "SELECT EinPrefix FROM lkupEinValidPrefix WHERE EinPrefix = @EinPrefix;"
    End Function

    ''' <summary>
    ''' Id, StateCode, StateID, FilerID of the state IDs of payer @FilerId, in this column order.
    ''' </summary>
    Public Shared Function GetStateCodesOfFiler() As String
        Return "SELECT Id, StateCode, StateID, FilerID FROM StateCode WHERE FilerID = @FilerId ORDER BY StateCode;"
    End Function

    ''' <summary>
    ''' The state ID row of payer @FilerId for state @StateCode.
    ''' </summary>
    Public Shared Function GetStateByStateCode() As String
        Return "SELECT Id, StateCode, StateID, FilerID FROM StateCode WHERE StateCode = @StateCode AND FilerID = @FilerId;"
    End Function

    Public Shared Function InsertStateCode() As String
        Return "INSERT INTO StateCode (StateCode, StateID, FilerID, Status) VALUES (@StateCode, @StateID, @FilerId, NULL);"
    End Function

    Public Shared Function UpdateStateCode() As String
        Return "UPDATE StateCode SET StateID = @StateID WHERE StateCode = @StateCode AND FilerID = @FilerId;"
    End Function

    Public Shared Function DeleteStateCode() As String
        Return "DELETE FROM StateCode WHERE Id = @SId;"
    End Function
End Class
