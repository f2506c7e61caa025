Partial Public Class QueryBuilder

    ''' <summary>
    ''' Parameter @FormType. The partner site's box name (FormBoxName) of each form column
    ''' (FormDBName) of the form type that has one.
    ''' </summary>
    Public Shared Function GetTemplateRelation() As String
        Return "SELECT FormDBName, FormBoxName FROM TemplateRelation
                WHERE FormType = @FormType AND IFNULL(FormBoxName, '') <> '';"
    End Function

    ''' <summary>
    ''' Parameters @PId, @Id, @PFIN, @PName, @RFIN, @RName1, @RName2: one exported recipient (Id) of
    ''' a payer (PId), both BusinessEntity ids, with plain tax IDs.
    ''' </summary>
    Public Shared Function InsertTempExportPayer() As String
        Return "INSERT INTO TempExportPayer (PId, Id, PFIN, PName, RFIN, RName1, RName2)
                VALUES (@PId, @Id, @PFIN, @PName, @RFIN, @RName1, @RName2);"
    End Function

    ''' <summary>
    ''' Parameter @IsEfilePopUp: 1 keeps showing the e-file pop-up, 0 turns it off.
    ''' </summary>
    Public Shared Function UpdateEfilePopUp() As String
        Return "UPDATE Preparer SET IsEfilePopUp = @IsEfilePopUp;"
    End Function

End Class
