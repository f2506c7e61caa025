Partial Public Class QueryBuilder

    ''' <summary>
    ''' The first Setting row: the edition (SoftwareId 1 LaserLink, 2 TFP, 3 ACA) and its title.
    ''' </summary>
    Public Shared Function GetApplicationSettings() As String
        Return "SELECT SoftwareId, SoftwareTitle, PriorVersion_DirectoryName, Status FROM Setting ORDER BY Id LIMIT 1;"
    End Function

    ''' <summary>
    ''' Parameters @Key (upper case, no spaces) and @Group (LSL, TFP or ACA). Counts the
    ''' SoftwareProductKey rows of that group whose CodeNumber is the key.
    ''' </summary>
    Public Shared Function CountProductKey() As String
        Return "SELECT COUNT(*) FROM SoftwareProductKey
                WHERE UPPER(REPLACE(CodeNumber, ' ', '')) = @Key AND SoftwareTitle = @Group;"
    End Function

    ''' <summary>
    ''' Parameters @ProductKey, @SoftwareTitle, @ProductName, @PreparerEmail. The partner site comes
    ''' from the key's SoftwareProductKey row.
    ''' </summary>
    Public Shared Function UpdateProductKey() As String
        Return "UPDATE Preparer SET ProductKey = @ProductKey, SoftwareTitle = @SoftwareTitle,
                ProductName = @ProductName, PreparerEmail = @PreparerEmail,
                PartnerWebsite = (SELECT PartnerSite FROM SoftwareProductKey WHERE CodeNumber = @ProductKey LIMIT 1);"
    End Function

    ''' <summary>
    ''' Parameters @ProductKey, @ProductName, @PartnerWebsite, @PreparerEmail.
    ''' </summary>
    Public Shared Function UpdateUpgradeProductKey() As String
        Return "UPDATE Preparer SET ProductKey = @ProductKey, ProductName = @ProductName,
                PartnerWebsite = @PartnerWebsite, PreparerEmail = @PreparerEmail;"
    End Function

    ''' <summary>
    ''' Parameter @HasTutorials (0 or 1).
    ''' </summary>
    Public Shared Function UpdateHasTutorials() As String
        Return "UPDATE Preparer SET hasTutorials = @HasTutorials;"
    End Function

    Public Shared Function UpdateIsRegistered() As String
        Return "UPDATE Preparer SET IsRegistered = 1;"
    End Function

    ''' <summary>
    ''' Parameter @PartnerName, a LIKE pattern.
    ''' </summary>
    Public Shared Function GetProductKeysByPartnerName() As String
        Return "SELECT CodeNumber FROM SoftwareProductKey WHERE PartnerName LIKE @PartnerName ORDER BY Id;"
    End Function

    ''' <summary>
    ''' Parameter @ProductKey.
    ''' </summary>
    Public Shared Function GetPartnerSiteByKey() As String
        Return "SELECT PartnerSite FROM SoftwareProductKey WHERE CodeNumber = @ProductKey LIMIT 1;"
    End Function

    ''' <summary>
    ''' Sets the preparer's partner site from the SoftwareProductKey row of its key, when there is one.
    ''' </summary>
    Public Shared Function UpdatePartnerSiteFromKey() As String
        Return "UPDATE Preparer SET PartnerWebsite =
                (SELECT PartnerSite FROM SoftwareProductKey WHERE CodeNumber = Preparer.ProductKey LIMIT 1)
                WHERE EXISTS (SELECT 1 FROM SoftwareProductKey WHERE CodeNumber = Preparer.ProductKey);"
    End Function

    ''' <summary>
    ''' Parameters @Key1 to @Key4.
    ''' </summary>
    Public Shared Function DeleteProductKeys() As String
        Return "DELETE FROM SoftwareProductKey WHERE CodeNumber IN (@Key1, @Key2, @Key3, @Key4);"
    End Function

    ''' <summary>
    ''' Parameter @OptionToEfile.
    ''' </summary>
    Public Shared Function UpdateOptionToEfile() As String
        Return "UPDATE Preparer SET OptionToEfile = @OptionToEfile;"
    End Function

    Public Shared Function GetUpdateControlVersion() As String
        Return "SELECT IFNULL(MAX(Version), 0) AS Version FROM UpdateControl;"
    End Function

    ''' <summary>
    ''' Parameters @UpdateDate, @Version.
    ''' </summary>
    Public Shared Function InsertUpdateControl() As String
        Return "INSERT INTO UpdateControl (UpdateDate, Version) VALUES (@UpdateDate, @Version);"
    End Function

    ''' <summary>
    ''' Parameter @Code: '1' (LaserLink) gives every row, '12' (TFP) and '13' (ACA) the rows of
    ''' that code.
    ''' </summary>
    Public Shared Function GetFilingDeadlines() As String
        Return "SELECT Id, FormType, RecipientCopy, PaperFiling, ElectronicFiling FROM FilingDeadlines
                WHERE INSTR(SoftwareVersion, @Code) > 0 ORDER BY Id;"
    End Function

End Class
