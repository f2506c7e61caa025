' Shared functions that assemble SQL statements as plain strings and return them for the caller to
' run, keeping no state between calls. The print query joins filers to their recipients and their
' IrsFormDataw2c rows, flattens two state slots per row, and totals reported and corrected amounts
' for one pair of state codes.
Partial Public Class QueryBuilder
    ''' <summary>
    ''' Builds the query by string concatenation. filerId goes in as a number, and each text value
    ''' has its single quotes doubled, so A'B is written as 'A''B'. None of the ByRef arguments is
    ''' assigned.
    ''' </summary>
    Public Shared Function GetW3cTaxStatesByFilerForPrint(ByRef filerId As Integer, ByRef statecode As String, ByRef stateid As String, ByRef statecodeCorrect As String, ByRef stateidCorrect As String, ByRef yearCorrect As String) As String
        Dim strSql As String = String.Empty

        ' The CTE turns slot 1 and slot 2 of each row into separate rows through union all, so one
        ' row yields two candidates and identical slots are both counted. If only slot 1 matches
        ' both codes, only its amounts reach the SUMs. If nothing matches, no rows come back.
        Return "with w2cstates as (select w2c.StateCode1Correct as StateCodeCorrect, w2c.StateId1Correct as StateIdCorrect,
            w2c.StateCode1Reported as StateCodeReported, w2c.StateId1Reported as StateIdReported, 
            w2c.AmtStateWages1Reported as StateWagesReported, w2c.AmtStateTax1Reported as StateTaxReported, 
            w2c.AmtLocalWages1Reported as LocalWagesReported, w2c.AmtLocalTax1Reported as LocalTaxReported, 
            w2c.AmtStateWages1Correct as StateWagesCorrect, w2c.AmtStateTax1Correct as StateTaxCorrect, 
            w2c.AmtLocalWages1Correct as LocalWagesCorrect, w2c.AmtLocalTax1Correct as LocalTaxCorrect
            from Filer f inner join Recipient r on r.FilerId = f.Id inner join IrsFormDataw2c w2c 
            on r.Id = w2c.RecipientId where f.Id = " & filerId & " and w2c.YearCorrected = '" & Replace(yearCorrect, "'", "''") & "' 
            union all
            select w2c.StateCode2Correct as StateCodeCorrect, w2c.StateId2Correct as StateIdCorrect, 
            w2c.StateCode2Reported as StateCodeReported, w2c.StateId2Reported as StateIdReported,
            w2c.AmtStateWages2Reported as StateWagesReported, w2c.AmtStateTax2Reported as StateTaxReported, 
            w2c.AmtLocalWages2Reported as LocalWagesReported, w2c.AmtLocalTax2Reported as LocalTaxReported, 
            w2c.AmtStateWages2Correct as StateWagesCorrect, w2c.AmtStateTax2Correct as StateTaxCorrect, 
            w2c.AmtLocalWages2Correct as LocalWagesCorrect, w2c.AmtLocalTax2Correct as LocalTaxCorrect 
            from Filer f inner join Recipient r on r.FilerId = f.Id inner join IrsFormDataw2c w2c 
            on r.Id = w2c.RecipientId where f.Id = " & filerId & " and w2c.YearCorrected = '" & Replace(yearCorrect, "'", "''") & "' 
            ) 		
            select StateCodeCorrect, StateIdCorrect, StateCodeReported, StateIdReported, 
            SUM(StateWagesReported) as StateWagesTotalReported, SUM(StateTaxReported) as StateTaxTotalReported, 
            SUM(LocalWagesReported) as LocalWagesTotalReported, SUM(LocalTaxReported) as LocalTaxTotalReported, 
            SUM(StateWagesCorrect) as StateWagesTotalCorrect, SUM(StateTaxCorrect) as StateTaxTotalCorrect, 
            SUM(LocalWagesCorrect) as LocalWagesTotalCorrect, SUM(LocalTaxCorrect) as LocalTaxTotalCorrect 
            from w2cstates 
            where StateCodeCorrect = '" & Replace(statecodeCorrect, "'", "''") & "' and StateCodeReported = '" & Replace(statecode, "'", "''") & "' 
            group by StateCodeCorrect, StateCodeReported;"

    End Function

    ''' <summary>
    ''' Fixed query with no filter that returns IRSBox9 for every row of IrsFormData1095B.
    ''' </summary>
    Public Shared Function Check1095Btable() As String
        Return "Select IRSBox9 from IrsFormData1095B;"
    End Function
End Class
