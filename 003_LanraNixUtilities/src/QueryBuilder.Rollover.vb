Partial Public Class QueryBuilder
    ''' <summary>
    ''' The BusinessEntity columns after Id, as TempBusinessEntity has them.
    ''' </summary>
    Private Const RolloverEntityColumns As String = "EntityName1, EntityName2, EntityType, Description, AddressStreetLine1,
        AddressStreetLine2, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode, Phone, Fax, EMail, TaxId,
        IsTaxIdSSN, CompOfficeCode, CompContactName, CompContactEmail, CompKindOfPayer, CompKindOfEmployer, CompIsSelfComp,
        PersNameLast, PersNameFirst, PersNameMiddle, PersNameSuffix, ControlId, StateId"

    ''' <summary>
    ''' The preparer's e-file account columns.
    ''' </summary>
    Private Const RolloverAccountColumns As String = "PreparerFirstName, PreparerLastName, PreparerName2, PreparerAddress1,
        PreparerAddress2, PreparerCity, PreparerState, PreparerZipCode, PreparerPhone, PreparerPhoneExt, PreparerFax, PreparerEmail,
        UserId, IsAccountCreated"

    ''' <summary>
    ''' Last year's ids are moved past this year's: a payer's entity and Filer row then keep one id
    ''' from staging into this year's tables, and its recipients and state IDs stay linked to it.
    ''' </summary>
    Private Const EntityIdOffset As String = "(SELECT IFNULL(MAX(Id), 0) FROM BusinessEntity)"
    Private Const FilerIdOffset As String = "(SELECT IFNULL(MAX(Id), 0) FROM Filer)"

    ''' <summary>
    ''' "@EntityName1, @EntityName2, ..." for a column list.
    ''' </summary>
    Private Shared Function RolloverParameters(columns As String) As String
        Return String.Join(", ", columns.Split(","c).Select(Function(c) "@" & c.Trim()))
    End Function

    ''' <summary>
    ''' Run on last year's database: how many of the payer and recipient tables it has (3 for a tax
    ''' database).
    ''' </summary>
    Public Shared Function CountPriorYearTaxTables() As String
        Return "SELECT COUNT(*) FROM sqlite_master WHERE type = 'table' AND name IN ('BusinessEntity', 'Filer', 'Recipient');"
    End Function

    ''' <summary>
    ''' Run on last year's database, as are the next four.
    ''' </summary>
    Public Shared Function GetPriorYearBusinessEntity() As String
        Return "SELECT Id, " & RolloverEntityColumns & " FROM BusinessEntity;"
    End Function

    Public Shared Function GetPriorYearFilers() As String
        Return "SELECT Id, FilerEntityId FROM Filer;"
    End Function

    Public Shared Function GetPriorYearRecipients() As String
        Return "SELECT Id, RecipientEntityId, FilerId, FilerRecipientNumber FROM Recipient;"
    End Function

    Public Shared Function GetPriorYearStateIds() As String
        Return "SELECT StateCode, StateID, FilerID FROM StateCode;"
    End Function

    ''' <summary>
    ''' The preparer rows (the e-file account), first the one with a user id.
    ''' </summary>
    Public Shared Function GetPriorYearPreparer() As String
        Return "SELECT " & RolloverAccountColumns & " FROM Preparer ORDER BY IFNULL(UserId, '') = '', Id;"
    End Function

    ''' <summary>
    ''' Empties the staging tables of the rollover.
    ''' </summary>
    Public Shared Function ClearRolloverStaging() As String
        Return "DELETE FROM TempBusinessEntity; DELETE FROM TempFiler; DELETE FROM TempRecipient; DELETE FROM TempStateId;"
    End Function

    ''' <summary>
    ''' Stages one of last year's BusinessEntity rows: parameters @Id and the columns.
    ''' </summary>
    Public Shared Function InsertTempBusinessEntity() As String
        Return "INSERT INTO TempBusinessEntity (Id, " & RolloverEntityColumns & ")
                VALUES (@Id + " & EntityIdOffset & ", " & RolloverParameters(RolloverEntityColumns) & ");"
    End Function

    Public Shared Function InsertTempFiler() As String
        Return "INSERT INTO TempFiler (Id, FilerEntityId) VALUES (@Id + " & FilerIdOffset & ", @FilerEntityId + " & EntityIdOffset & ");"
    End Function

    Public Shared Function InsertTempRecipient() As String
        Return "INSERT INTO TempRecipient (Id, RecipientEntityId, FilerId, FilerRecipientNumber)
                VALUES (@Id, @RecipientEntityId + " & EntityIdOffset & ", @FilerId + " & FilerIdOffset & ", @FilerRecipientNumber);"
    End Function

    Public Shared Function InsertTempStateId() As String
        Return "INSERT INTO TempStateId (StateCode, StateID, FilerID) VALUES (@StateCode, @StateID, @FilerID + " & FilerIdOffset & ");"
    End Function

    ''' <summary>
    ''' The staged payers: CompanyId (staged Filer id), TaxId (encrypted), EntityName1, CompOfficeCode.
    ''' </summary>
    Public Shared Function GetTempPayers() As String
        Return "SELECT Id AS CompanyId, TaxId, EntityName1, CompOfficeCode FROM viewTempFilers ORDER BY EntityName1, CompOfficeCode;"
    End Function

    ''' <summary>
    ''' The staged recipients of payer @CompanyId, of every payer when it is NULL.
    ''' </summary>
    Public Shared Function GetTempRecipients() As String
        Return "SELECT FilerId, TaxId, PersNameFirst, PersNameLast, EntityName2 FROM viewTempRecipients
                WHERE @CompanyId IS NULL OR FilerId = @CompanyId ORDER BY FilerId, PersNameLast, PersNameFirst, Id;"
    End Function

    Public Shared Function GetTempStateIds() As String
        Return "SELECT StateCode, StateID, FilerID FROM TempStateId ORDER BY FilerID, StateCode;"
    End Function

    Public Shared Function CountFilers() As String
        Return "SELECT COUNT(*) FROM Filer;"
    End Function

    ''' <summary>
    ''' Whether staged payer @CompanyId (same TIN and location code) is already a payer.
    ''' </summary>
    Public Shared Function CountPresentRolloverPayer() As String
        Return "SELECT COUNT(*) FROM TempFiler tf INNER JOIN TempBusinessEntity t ON t.Id = tf.FilerEntityId
                INNER JOIN BusinessEntity be ON be.TaxId = t.TaxId AND IFNULL(be.CompOfficeCode, '') = IFNULL(t.CompOfficeCode, '')
                INNER JOIN Filer f ON f.FilerEntityId = be.Id
                WHERE tf.Id = @CompanyId;"
    End Function

    ''' <summary>
    ''' Copies staged payer @CompanyId (every staged payer when NULL) that is not yet a payer (same
    ''' TIN and location code), then its state IDs.
    ''' </summary>
    Public Shared Function InsertRolloverPayers() As String
        Return "INSERT INTO BusinessEntity (Id, " & RolloverEntityColumns & ")
                SELECT t.Id, " & RolloverEntityColumns & "
                FROM TempBusinessEntity t INNER JOIN TempFiler tf ON tf.FilerEntityId = t.Id
                WHERE (@CompanyId IS NULL OR tf.Id = @CompanyId)
                  AND NOT EXISTS (SELECT 1 FROM BusinessEntity be WHERE be.Id = t.Id)
                  AND NOT EXISTS (SELECT 1 FROM Filer f INNER JOIN BusinessEntity be ON be.Id = f.FilerEntityId
                                  WHERE be.TaxId = t.TaxId AND IFNULL(be.CompOfficeCode, '') = IFNULL(t.CompOfficeCode, ''));
                INSERT INTO Filer (Id, FilerEntityId)
                SELECT tf.Id, tf.FilerEntityId FROM TempFiler tf
                WHERE tf.FilerEntityId IN (SELECT Id FROM BusinessEntity) AND NOT EXISTS (SELECT 1 FROM Filer f WHERE f.Id = tf.Id);
                INSERT INTO StateCode (StateCode, StateID, FilerID, Status)
                SELECT ts.StateCode, ts.StateID, ts.FilerID, NULL FROM TempStateId ts
                WHERE ts.FilerID IN (SELECT Id FROM Filer)
                  AND NOT EXISTS (SELECT 1 FROM StateCode s WHERE s.FilerID = ts.FilerID AND s.StateCode = ts.StateCode);"
    End Function

    ''' <summary>
    ''' Copies the staged recipients of payer @CompanyId (of every payer when NULL) whose payer has
    ''' been copied in, once.
    ''' </summary>
    Public Shared Function InsertRolloverRecipients() As String
        Return "INSERT INTO BusinessEntity (Id, " & RolloverEntityColumns & ")
                SELECT t.Id, " & RolloverEntityColumns & "
                FROM TempBusinessEntity t INNER JOIN TempRecipient tr ON tr.RecipientEntityId = t.Id
                WHERE (@CompanyId IS NULL OR tr.FilerId = @CompanyId)
                  AND tr.FilerId IN (SELECT Id FROM Filer)
                  AND NOT EXISTS (SELECT 1 FROM BusinessEntity be WHERE be.Id = t.Id);
                INSERT INTO Recipient (RecipientEntityId, FilerId, FilerRecipientNumber)
                SELECT tr.RecipientEntityId, tr.FilerId, tr.FilerRecipientNumber FROM TempRecipient tr
                WHERE (@CompanyId IS NULL OR tr.FilerId = @CompanyId)
                  AND tr.RecipientEntityId IN (SELECT Id FROM BusinessEntity)
                  AND NOT EXISTS (SELECT 1 FROM Recipient r WHERE r.RecipientEntityId = tr.RecipientEntityId);"
    End Function

    ''' <summary>
    ''' Puts last year's e-file account (the account columns as parameters) into the preparer row
    ''' when that has none.
    ''' </summary>
    Public Shared Function CopyPriorYearEfileAccount() As String
        Return "UPDATE Preparer SET (" & RolloverAccountColumns & ") = (" & RolloverParameters(RolloverAccountColumns) & ")
                WHERE IFNULL(UserId, '') = '' AND IFNULL(@UserId, '') <> '';"
    End Function

    ''' <summary>
    ''' Clears the Description of the payers' entities.
    ''' </summary>
    Public Shared Function ResetPayerDescription() As String
        Return "UPDATE BusinessEntity SET Description = NULL WHERE Id IN (SELECT FilerEntityId FROM Filer);"
    End Function

    ''' <summary>
    ''' Parameters @Folder (kept when NULL) and @Status: the rollover was done or declined.
    ''' </summary>
    Public Shared Function UpdatePriorYearImport() As String
        Return "UPDATE Setting SET PriorVersion_DirectoryName = IFNULL(@Folder, PriorVersion_DirectoryName), Status = @Status;"
    End Function

    ''' <summary>
    ''' Parameter @Value: 1 keeps showing the test-print notice, 0 hides it.
    ''' </summary>
    Public Shared Function UpdateTestPrintMessage() As String
        Return "UPDATE Preparer SET IsTestPrint = @Value;"
    End Function

    ''' <summary>
    ''' Parameter @Value: 1 keeps showing the correction notice, 0 hides it.
    ''' </summary>
    Public Shared Function UpdateCorrectionMessage() As String
        Return "UPDATE Preparer SET isCorrectMessage = @Value;"
    End Function
End Class
