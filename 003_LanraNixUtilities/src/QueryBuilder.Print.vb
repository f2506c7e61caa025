Partial Public Class QueryBuilder

    ''' <summary>
    ''' Parameter @FilerId. The payer's forms of a form type (menu text) through its
    ''' viewForm&lt;form&gt;PerRecipientPerFiler view, one row per form. TaxIds stay encrypted.
    ''' </summary>
    Public Shared Function GetFormsForPrint(ByVal formType As String) As String
        Return "SELECT * FROM [viewForm" & formType.Replace("-", "") & "PerRecipientPerFiler] WHERE COMPFEDID = @FilerId;"
    End Function

    ''' <summary>
    ''' Parameter @Value: "1" keeps showing the test-print notice, "0" hides it.
    ''' </summary>
    Public Shared Function UpdateTestPrintMsg() As String
        Return "UPDATE Preparer SET IsTestPrint = @Value;"
    End Function

    ''' <summary>
    ''' Parameter @Value: "1" keeps showing the correction notice, "0" hides it.
    ''' </summary>
    Public Shared Function UpdateCorrectMsg() As String
        Return "UPDATE Preparer SET isCorrectMessage = @Value;"
    End Function

End Class
