Partial Public Class QueryBuilder

    ''' <summary>
    ''' The form table of each form type (its menu text) that has one. The names are the keys
    ''' Get1096Data knows.
    ''' </summary>
    Public Shared ReadOnly FormTableNames As New Dictionary(Of String, String) From {
        {"1095-B", "IrsFormData1095B"}, {"1095-C", "IrsFormData1095C"}, {"1098", "IrsFormData1098"},
        {"1098-E", "IrsFormData1098E"}, {"1098-T", "IrsFormData1098T"}, {"1099-A", "IrsFormData1099A"},
        {"1099-B", "IrsFormData1099B"}, {"1099-C", "IrsFormData1099C"}, {"1099-CAP", "IrsFormData1099Cap"},
        {"1099-DIV", "IrsFormData1099Div"}, {"1099-G", "IrsFormData1099G"}, {"1099-INT", "IrsFormData1099Int"},
        {"1099-LTC", "IrsFormData1099Ltc"}, {"1099-MISC", "IrsFormData1099Misc"}, {"1099-R", "IrsFormData1099R"},
        {"1099-S", "IrsFormData1099S"}, {"3922", "IrsFormData3922"}, {"5498", "IrsFormData5498"},
        {"5498-ESA", "IrsFormData5498Esa"}, {"5498-SA", "IrsFormData5498Sa"}, {"W-2", "IrsFormDataW2"},
        {"W-2C", "IrsFormDataW2c"}, {"W-2G", "IrsFormDataW2G"}, {"1099-OID", "IrsFormData1099Oid"},
        {"1099-PATR", "IrsFormData1099Patr"}, {"1099-Q", "IrsFormData1099Q"}, {"1099-SA", "IrsFormData1099Sa"},
        {"3921", "IrsFormData3921"}}

    ''' <summary>
    ''' Parameter @FilerId. The recipients of the payer in entry order for a form type (menu text).
    ''' With a form table: isReady = 1 gives one row per form that is not void (with its ClientId),
    ''' else the recipients without such a form. Without a table every recipient is not ready. TaxId
    ''' stays encrypted.
    ''' </summary>
    Public Shared Function GetRecipientsForForm(ByVal formType As String, ByVal isReady As Integer) As String
        Dim tableName As String = String.Empty
        FormTableNames.TryGetValue(formType, tableName)
        Dim sql As String = "SELECT r.Id AS RecipientId, be.TaxId, be.PersNameFirst, be.PersNameMiddle, be.PersNameLast, be.EntityName2, "
        If isReady = 1 AndAlso tableName <> String.Empty Then
            sql += "frm.ClientId FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                    INNER JOIN [" & tableName & "] frm ON frm.RecipientId = r.Id
                    WHERE r.FilerId = @FilerId AND frm.IsVoid = 0 ORDER BY r.Id, frm.ClientId;"
        Else
            sql += "'' AS ClientId FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                    WHERE r.FilerId = @FilerId"
            If isReady = 1 Then
                sql += " AND 0"
            ElseIf tableName <> String.Empty Then
                sql += " AND NOT EXISTS (SELECT 1 FROM [" & tableName & "] frm WHERE frm.RecipientId = r.Id AND frm.IsVoid = 0)"
            End If
            sql += " ORDER BY r.Id;"
        End If
        Return sql
    End Function

    ''' <summary>
    ''' Parameter @FilerId. The payer row of a form (DtFiler).
    ''' </summary>
    Public Shared Function GetFilerForForm() As String
        Return "SELECT f.Id AS filerId, be.TaxId, be.EntityName1, be.EntityName2, be.AddressStreetLine1, be.AddressStreetLine2,
                be.AddressCity, be.AddressStateOrProvince, be.AddressPostalCode, be.AddressCountryCode, be.Phone,
                be.CompKindOfPayer, be.CompKindOfEmployer
                FROM Filer f INNER JOIN BusinessEntity be ON be.Id = f.FilerEntityId WHERE f.Id = @FilerId;"
    End Function

    ''' <summary>
    ''' Parameters @RecipientId, @FilerId. The recipient row of a form (DtTax); Id and RecipientId
    ''' are both Recipient.Id.
    ''' </summary>
    Public Shared Function GetRecipientForForm() As String
        Return "SELECT r.Id AS Id, r.Id AS RecipientId, " & RecipientColumns & "
                FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                WHERE r.Id = @RecipientId AND r.FilerId = @FilerId;"
    End Function

    Private Const RecipientColumns As String = "be.TaxId, be.IsTaxIdSSN, be.EntityName2, be.PersNameFirst, be.PersNameMiddle,
                be.PersNameLast, be.PersNameSuffix, be.AddressStreetLine1, be.AddressStreetLine2, be.AddressCity,
                be.AddressStateOrProvince, be.AddressPostalCode, be.AddressCountryCode, be.Phone, be.ControlId"

    ''' <summary>
    ''' Parameters @RecipientId, @FilerId, @ClientId. The recipient row with its 1098 form.
    ''' </summary>
    Public Shared Function GetTaxData1098() As String
        Return "SELECT r.Id AS Id, r.Id AS RecipientId, " & RecipientColumns & ",
                frm.ClientId, frm.AccountNumber, frm.AmtMortgageInterest, frm.AmtOutstanding, frm.OriginationDate,
                frm.AmtOverPaid, frm.AmtInsurance, frm.AmtPointPaid, frm.IsSameAddress, frm.PropertyDesc1, frm.PropertyDesc2,
                frm.PropertyDesc3, frm.PropertyDesc4, frm.NumberOfMortgage, frm.Other1, frm.Other2, frm.IsVoid, frm.IsCorrected
                FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                INNER JOIN IrsFormData1098 frm ON frm.RecipientId = r.Id AND frm.ClientId = @ClientId
                WHERE r.Id = @RecipientId AND r.FilerId = @FilerId;"
    End Function

    ''' <summary>
    ''' Parameter @RecipientId. The ClientIds of the recipient's forms of a form type (menu text).
    ''' </summary>
    Public Shared Function GetClientIdsOfForm(ByVal formType As String) As String
        Return "SELECT ClientId FROM [" & FormTableNames(formType) & "] WHERE RecipientId = @RecipientId;"
    End Function

    ''' <summary>
    ''' Parameters: the 1098 columns as @Name, plus @RecipientId, @ClientId, @FilerId, @TaxYear.
    ''' </summary>
    Public Shared Function Insert1098() As String
        Return "INSERT INTO IrsFormData1098 (RecipientId, RecipientIrsFormDataId, AccountNumber, AmtMortgageInterest,
                AmtOutstanding, OriginationDate, AmtOverPaid, AmtInsurance, AmtPointPaid, IsSameAddress, PropertyDesc1,
                PropertyDesc2, PropertyDesc3, PropertyDesc4, NumberOfMortgage, Other1, Other2, IsVoid, IsCorrected,
                TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
                VALUES (@RecipientId, @FilerId, @AccountNumber, @AmtMortgageInterest, @AmtOutstanding, @OriginationDate,
                @AmtOverPaid, @AmtInsurance, @AmtPointPaid, @IsSameAddress, @PropertyDesc1, @PropertyDesc2, @PropertyDesc3,
                @PropertyDesc4, @NumberOfMortgage, @Other1, @Other2, @IsVoid, @IsCorrected, @TaxYear, 0, @ClientId, 0, 1);"
    End Function

    ''' <summary>
    ''' Parameters as Insert1098; the row is found by @RecipientId and @ClientId.
    ''' </summary>
    Public Shared Function Update1098() As String
        Return "UPDATE IrsFormData1098 SET RecipientIrsFormDataId = @FilerId, AccountNumber = @AccountNumber,
                AmtMortgageInterest = @AmtMortgageInterest, AmtOutstanding = @AmtOutstanding, OriginationDate = @OriginationDate,
                AmtOverPaid = @AmtOverPaid, AmtInsurance = @AmtInsurance, AmtPointPaid = @AmtPointPaid,
                IsSameAddress = @IsSameAddress, PropertyDesc1 = @PropertyDesc1, PropertyDesc2 = @PropertyDesc2,
                PropertyDesc3 = @PropertyDesc3, PropertyDesc4 = @PropertyDesc4, NumberOfMortgage = @NumberOfMortgage,
                Other1 = @Other1, Other2 = @Other2, IsVoid = @IsVoid, IsCorrected = @IsCorrected, IsFinished = 1
                WHERE RecipientId = @RecipientId AND ClientId = @ClientId;"
    End Function

    ''' <summary>
    ''' Parameters @RecipientId, @ClientId. Deletes the recipient's form of a form type (menu text)
    ''' with that ClientId.
    ''' </summary>
    Public Shared Function DeleteForm(ByVal formType As String) As String
        Return "DELETE FROM [" & FormTableNames(formType) & "] WHERE RecipientId = @RecipientId AND ClientId = @ClientId;"
    End Function

End Class
