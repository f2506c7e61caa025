Partial Public Class QueryBuilder

    ''' <summary>
    ''' Parameter @FormType. The template columns of a form type in template order: ExcelName (the
    ''' header) and FormDBName (the column it fills).
    ''' </summary>
    Public Shared Function GetTemplateColumns() As String
        Return "SELECT FormDBName, ExcelName FROM TemplateRelation WHERE FormType = @FormType ORDER BY rowid;"
    End Function

    ''' <summary>
    ''' No row of the form table of a form type (menu text): its columns for the import.
    ''' </summary>
    Public Shared Function GetEmptyForm(ByVal formType As String) As String
        Return "SELECT * FROM [" & FormTableNames(formType) & "] WHERE 0"
    End Function

    ''' <summary>
    ''' Parameters @FilerId, @TaxId (encrypted). Id of the payer's first recipient with that TIN.
    ''' </summary>
    Public Shared Function GetRecipientOfPayerByTaxId() As String
        Return "SELECT r.Id FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                WHERE r.FilerId = @FilerId AND be.TaxId = @TaxId ORDER BY r.Id LIMIT 1;"
    End Function

    ''' <summary>
    ''' Parameter @FilerId. Deletes the payer's forms of a form type (menu text).
    ''' </summary>
    Public Shared Function DeleteFormsOfFiler(ByVal formType As String) As String
        Return "DELETE FROM [" & FormTableNames(formType) & "] WHERE RecipientId IN (SELECT Id FROM Recipient WHERE FilerId = @FilerId);"
    End Function

    ''' <summary>
    ''' Parameter @FilerId. Deletes the payer's recipients that have no form, with their notes and
    ''' BusinessEntity rows.
    ''' </summary>
    Public Shared Function DeleteRecipientsWithoutForms() As String
        Dim withoutForms = "SELECT Id FROM Recipient WHERE FilerId = @FilerId" &
            String.Concat(RecipientFormTables.Select(Function(t) " AND Id NOT IN (SELECT RecipientId FROM " & t & ")"))
        Return "PRAGMA defer_foreign_keys = ON;
                DELETE FROM BusinessEntityNote WHERE BusinessEntityId IN (SELECT RecipientEntityId FROM Recipient WHERE Id IN (" & withoutForms & "));
                DELETE FROM BusinessEntity WHERE Id IN (SELECT RecipientEntityId FROM Recipient WHERE Id IN (" & withoutForms & "));
                DELETE FROM Recipient WHERE Id IN (" & withoutForms & ");"
    End Function

    ''' <summary>
    ''' Parameters @FilerId, @FormType. Deletes the errors of the payer's last import of a form type.
    ''' </summary>
    Public Shared Function DeleteExcelErrors() As String
        Return "DELETE FROM ErrorExcel WHERE FilerId = @FilerId AND FormType = @FormType;"
    End Function

    Public Shared Function InsertExcelError() As String
        Return "INSERT INTO ErrorExcel (FilerId, FormType, RowNumber, TaxId, Name, FieldName, Message, ImportDate)
                VALUES (@FilerId, @FormType, @RowNumber, @TaxId, @Name, @FieldName, @Message, @ImportDate);"
    End Function

    ''' <summary>
    ''' One row per recorded error list: FilerId, FormType, ImportDate, P_NAME.
    ''' </summary>
    Public Shared Function GetExcelErrorLists() As String
        Return "SELECT DISTINCT FilerId, FormType, ImportDate, P_NAME FROM vwExcelErrors ORDER BY P_NAME, FormType;"
    End Function

    ''' <summary>
    ''' Parameters @FilerId, @FormType. The recorded errors of one list by row: Row, TIN (encrypted),
    ''' Name, Column, Message.
    ''' </summary>
    Public Shared Function GetExcelErrors() As String
        Return "SELECT RowNumber AS Row, TaxId AS TIN, Name, FieldName AS Column, Message FROM vwExcelErrors
                WHERE FilerId = @FilerId AND FormType = @FormType ORDER BY RowNumber, Id;"
    End Function

End Class
