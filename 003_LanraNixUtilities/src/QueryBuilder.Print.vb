Partial Public Class QueryBuilder

    ''' <summary>
    ''' Parameter @FilerId. The payer's forms of a form type (menu text) through its
    ''' viewForm&lt;form&gt;PerRecipientPerFiler view, one row per form. TaxIds stay encrypted.
    ''' </summary>
    Public Shared Function GetFormsForPrint(ByVal formType As String) As String
        Return "SELECT * FROM [viewForm" & formType.Replace("-", "") & "PerRecipientPerFiler] WHERE COMPFEDID = @FilerId;"
    End Function

End Class
