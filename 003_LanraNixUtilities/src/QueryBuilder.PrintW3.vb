' Builds SQL text that totals one filer's W2 rows for printing; neither method runs the query,
' both only concatenate text. GetW3DataForPrint returns one query that joins the filer's summed
' amounts, its per-code totals and flags, and any TempW3 row. GetW3TaxStatesForPrinting returns a
' query giving state and local totals for one state code or, with "X", for every state. filerId is
' spliced in as a number, while statecode and stateid pass through EscapeSqlText before being
' placed between quotes. The shared DecimalString supplies the printf format used when code
' amounts are added.
Imports LanraNix.Extensions
Imports LanraNix.Extensions.Collections
Imports LanraNix.Utilities.QueryDefinition

Partial Public Class QueryBuilder
    ''' <summary>
    ''' Quoted printf format spliced into the code-total SQL, so each matching amount is rendered
    ''' with two decimals before the slots are added; for example, 100.456 contributes 100.46.
    ''' </summary>
    Private Shared DecimalString As String = "'%.2f'"


    ''' <summary>
    ''' Returns a query with one row for the filer. sw2 holds filer details and summed W2 amounts,
    ''' and sw2codes holds the per-code totals, flags and W2 count. w3 holds the filer's TempW3 row,
    ''' joined with a left join, so its columns are null when there is none. Because sw2 and
    ''' sw2codes are inner-joined and filtered alike, a filer with no matching W2 rows yields no
    ''' row. The ByRef parameters are only read.
    ''' </summary>
    Public Shared Function GetW3DataForPrint(ByRef filerId As Integer,
                                              ByRef statecode As String, ByRef stateid As String) As String
        Dim sql As String = String.Empty
        ' The sw2 subquery opens with filer columns; the optional state columns and all the sums
        ' are appended in the steps below.
        sql = "select sw2.*, w3.*, sw2codes.SumCodeAmt, sw2codes.W2Num AS W2number, sw2codes.HasCode 
            from (select f.Id, f.TaxId, f.name1, f.name2, f.address1, f.address2, 
            f.city, f.state, f.CountryCode, f.zip, f.Type, f.Kind, f.Phone, f.contactname, f.CompContactEmail, f.EmployerFaxNum, "
        ' A condition of 1 makes every CASE in the state sums true, so without a state filter
        ' those sums take both slots of every row.
        Dim inSlot1 As String = "1", inSlot2 As String = "1"
        ' Only a two-letter code filters; any other length, such as "X" or an empty string, keeps
        ' the defaults and leaves out the StateCode and StateId columns. A Nothing statecode
        ' throws here on .Length.
        If statecode.Length = 2 Then
            sql += "'" & EscapeSqlText(statecode) & "' as StateCode, '" & EscapeSqlText(stateid) & "' as StateId, "
            ' With statecode CA, take a row whose StateCode1 is CA with AmtStateIncome1 500 and
            ' whose StateCode2 is NY with AmtStateIncome2 200. That row adds 500 to
            ' SumStateIncome; with no filter it adds 700.
            inSlot1 = "w2.StateCode1 = '" & EscapeSqlText(statecode) & "'"
            inSlot2 = "w2.StateCode2 = '" & EscapeSqlText(statecode) & "'"
        End If
        ' Each state or local total adds the slot 1 and slot 2 sums; an all-empty slot counts as
        ' 0. Under a state filter, the state totals add only the slots of that state.
        sql += "SUM(w2.Wages) as SumWages, 
                SUM(w2.FEDTX_WH) as SumFedIncomeTWH, 
                SUM(w2.SS_WAGES) as SumSSWages, 
                SUM(w2.SSTX_WH) as SumSSTWH, 
                SUM(w2.MED_WAGES) as SumMedicareWagesTips, 
                SUM(w2.MEDTX_WH) as SumMedicareTWH, 
                SUM(w2.SS_TIPS) as SumSSTips, 
                SUM(w2.ALLOC_TIPS) as SumAllocatedTips, 
                SUM(w2.DEP_BENF) as SumDependentCareBenefits, 
                SUM(w2.NON_PLAN) as SumNonqualifiedPlans, 
                IFNULL(SUM(case when " & inSlot1 & " then w2.AmtStateIncome1 end),0) + IFNULL(SUM(case when " & inSlot2 & " then w2.AmtStateIncome2 end),0) as SumStateIncome, 
                IFNULL(SUM(case when " & inSlot1 & " then w2.AmtStateWages1 end),0) + IFNULL(SUM(case when " & inSlot2 & " then w2.AmtStateWages2 end),0) as SumStateWages, 
                IFNULL(SUM(w2.AmtLocalWages1),0) + IFNULL(SUM(w2.AmtLocalWages2),0) as SumLocalWages, 
                IFNULL(SUM(w2.AmtLocalIncome1),0) + IFNULL(SUM(w2.AmtLocalIncome2),0) as SumLocalincome     
                from vwFilers f inner join Recipient r on f.Id = r.FilerId 
                inner join viewFormW2PerRecipientPerFiler w2 on r.Id = w2.PERSID where f.Id = " & filerId
        ' Keeps only rows where either slot carries the state, so the federal sums and local sums
        ' also cover just those W2 rows.
        If statecode.Length = 2 Then
            sql += " And (" & inSlot1 & " or " & inSlot2 & ") "
        End If
        ' Subquery c yields one row per recipient and client. For each listed code it checks code
        ' slots A to D, takes the rounded amount where a slot holds that code and 0 elsewhere, and
        ' adds the four slots. MAX keeps the largest value per slot when a group has several rows.
        ' The Has columns count how many slots hold the code. For example, CodeA D at 100.456 and
        ' CodeC D at 50 give D = 150.46 and HasD = 2. The outer level sums these per filer, and
        ' W2Num counts c rows.
        sql += " group by f.Id, f.TaxId, f.name1, f.name2, f.address1, f.address2, f.city, f.state, f.zip, f.Type, f.Kind, 
                f.Phone, f.contactname, f.CompContactEmail, f.EmployerFaxNum) sw2 
                inner join (select f.Id, SUM(c.D) + SUM(c.E) + SUM(c.F) + SUM(c.G) + SUM(c.H) + SUM(c.S) + SUM(c.Y) + SUM(c.AA) + SUM(c.BB) + SUM(c.EE) as SumCodeAmt, 
                SUM(c.HasD) + SUM(c.HasE) + SUM(c.HasF) + SUM(c.HasG) + SUM(c.HasH) + SUM(c.HasS) + SUM(c.HasY) + SUM(c.HasAA) + SUM(c.HasBB) + SUM(c.HasEE) as HasCode, 
                Count(*) as W2Num from Filer f inner join (select f.Id as fId, w2.PersId, 
                MAX(case w2.CodeA when 'D' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'D' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'D' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'D' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'D',
                MAX(case w2.CodeA when 'E' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'E' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'E' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'E' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'E',
                MAX(case w2.CodeA when 'F' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'F' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'F' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'F' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'F',
                MAX(case w2.CodeA when 'G' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'G' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'G' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'G' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'G',
                MAX(case w2.CodeA when 'H' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'H' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'H' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'H' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'H',
                MAX(case w2.CodeA when 'S' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'S' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'S' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'S' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'S',
                MAX(case w2.CodeA when 'Y' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'Y' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'Y' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'Y' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'Y',
                MAX(case w2.CodeA when 'AA' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'AA' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'AA' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'AA' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'AA',
                MAX(case w2.CodeA when 'BB' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'BB' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'BB' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'BB' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'BB',
                MAX(case w2.CodeA when 'EE' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'EE' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'EE' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'EE' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'EE',
                MAX(case w2.CodeA when 'D' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'D' then 1 else 0 end) +
                MAX(case w2.CodeC when 'D' then 1 else 0 end) +
                MAX(case w2.CodeD when 'D' then 1 else 0 end) as 'HasD',
                MAX(case w2.CodeA when 'E' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'E' then 1 else 0 end) +
                MAX(case w2.CodeC when 'E' then 1 else 0 end) +
                MAX(case w2.CodeD when 'E' then 1 else 0 end) as 'HasE',
                MAX(case w2.CodeA when 'F' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'F' then 1 else 0 end) +
                MAX(case w2.CodeC when 'F' then 1 else 0 end) +
                MAX(case w2.CodeD when 'F' then 1 else 0 end) as 'HasF',
                MAX(case w2.CodeA when 'G' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'G' then 1 else 0 end) +
                MAX(case w2.CodeC when 'G' then 1 else 0 end) +
                MAX(case w2.CodeD when 'G' then 1 else 0 end) as 'HasG',
                MAX(case w2.CodeA when 'H' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'H' then 1 else 0 end) +
                MAX(case w2.CodeC when 'H' then 1 else 0 end) +
                MAX(case w2.CodeD when 'H' then 1 else 0 end) as 'HasH',
                MAX(case w2.CodeA when 'S' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'S' then 1 else 0 end) +
                MAX(case w2.CodeC when 'S' then 1 else 0 end) +
                MAX(case w2.CodeD when 'S' then 1 else 0 end) as 'HasS',
                MAX(case w2.CodeA when 'Y' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'Y' then 1 else 0 end) +
                MAX(case w2.CodeC when 'Y' then 1 else 0 end) +
                MAX(case w2.CodeD when 'Y' then 1 else 0 end) as 'HasY',
                MAX(case w2.CodeA when 'AA' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'AA' then 1 else 0 end) +
                MAX(case w2.CodeC when 'AA' then 1 else 0 end) +
                MAX(case w2.CodeD when 'AA' then 1 else 0 end) as 'HasAA',
                MAX(case w2.CodeA when 'BB' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'BB' then 1 else 0 end) +
                MAX(case w2.CodeC when 'BB' then 1 else 0 end) +
                MAX(case w2.CodeD when 'BB' then 1 else 0 end) as 'HasBB',
                MAX(case w2.CodeA when 'EE' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'EE' then 1 else 0 end) +
                MAX(case w2.CodeC when 'EE' then 1 else 0 end) +
                MAX(case w2.CodeD when 'EE' then 1 else 0 end) as 'HasEE'
                from vwFilers f inner join Recipient r on f.Id = r.FilerId 
                inner join viewFormW2PerRecipientPerFiler w2 on r.Id = w2.PERSID where f.Id = " & filerId
        ' Same state filter as in sw2, so W2number and the code totals count the same W2 rows as
        ' the amount sums they are joined to.
        If statecode.Length = 2 Then
            sql += " And (" & inSlot1 & " or " & inSlot2 & ") "
        End If
        ' Closes c grouped per recipient and client and folds it to one row per filer. The
        ' trailing left join attaches TempW3 by FilerId.
        sql += " group by f.Id, w2.PERSID, w2.ID_CLIENT) c on f.Id = c.fId group by f.Id) sw2codes on sw2.Id = sw2codes.Id 
                    left join TempW3 w3 on sw2.Id = w3.FilerId;"

        Return sql
    End Function

    ''' <summary>
    ''' Returns a query whose result is a single row of state wages, state income, local wages and
    ''' local income totals. A CTE stacks slot 1 values and slot 2 values with union all, so a W2
    ''' naming the same state in both slots contributes twice. As an aggregate without group by, the
    ''' query still returns one row when nothing matches, with null totals.
    ''' </summary>
    Public Shared Function GetW3TaxStatesForPrinting(ByRef filerId As Integer,
                                              ByRef statecode As String, ByRef stateid As String) As String
        Dim sql As String = String.Empty
        ' Any code other than "X" filters both halves of the CTE by that state, and the Id,
        ' StateCode and StateId columns echo the inputs.
        If statecode <> "X" Then
            ' The slot 1 half reads viewFormW2PerRecipientPerFiler through vwFilers joined on
            ' PERSID. The slot 2 half reads IrsFormDataW2 through Filer joined on RecipientId.
            sql = "with w2states as (select w2.StateCode1 as StateCode, w2.StateId1 as StateId, w2.AmtStateWages1 as StateWages, 
            w2.AmtStateIncome1 as StateIncome, w2.AmtLocalWages1 as LocalWages, w2.AmtLocalIncome1 as LocalIncome 
            from vwFilers f inner join Recipient r on r.FilerId = f.Id inner join viewFormW2PerRecipientPerFiler w2 on r.Id = w2.PERSID 
            where f.Id = " & filerId & " and w2.StateCode1 = '" & EscapeSqlText(statecode) & "' 
            union all
            select w2.StateCode2 as StateCode, w2.StateId2 as StateId, w2.AmtStateWages2 as StateWages, 
            w2.AmtStateIncome2 as StateIncome, w2.AmtLocalWages2 as LocalWages, w2.AmtLocalIncome2 as LocalIncome 
            from Filer f inner join Recipient r on r.FilerId = f.Id inner join IrsFormDataW2 w2 on r.Id = w2.RecipientId 
            where f.Id = " & filerId & " and w2.StateCode2 = '" & EscapeSqlText(statecode) & "') 
            select " & filerId & " as Id, '" & EscapeSqlText(statecode) & "' as StateCode, '" & EscapeSqlText(stateid) & "' as StateId, SUM(StateWages) as StateWagesTotal, 
            SUM(StateIncome) as StateIncomeTotal, SUM(LocalWages) as LocalWagesTotal, SUM(LocalIncome) as LocalIncomeTotal from w2states
            where StateCode = '" & EscapeSqlText(statecode) & "'"
        Else
            ' "X" takes every slot regardless of its state; stateid is not used, and the result
            ' reports StateCode as X. For example, a W2 with StateWages1 1000 for CA and
            ' StateWages2 400 for NY adds 1400 to StateWagesTotal here, but only 1000 when
            ' statecode is CA.
            sql = "with w2states as (select w2.StateCode1 as StateCode, w2.StateId1 as StateId, w2.AmtStateWages1 as StateWages, 
            w2.AmtStateIncome1 as StateIncome, w2.AmtLocalWages1 as LocalWages, w2.AmtLocalIncome1 as LocalIncome 
            from vwFilers f inner join Recipient r on r.FilerId = f.Id inner join viewFormW2PerRecipientPerFiler w2 on r.Id = w2.PERSID 
            where f.Id = " & filerId & "  
            union all
            select w2.StateCode2 as StateCode, w2.StateId2 as StateId, w2.AmtStateWages2 as StateWages, 
            w2.AmtStateIncome2 as StateIncome, w2.AmtLocalWages2 as LocalWages, w2.AmtLocalIncome2 as LocalIncome 
            from Filer f inner join Recipient r on r.FilerId = f.Id inner join IrsFormDataW2 w2 on r.Id = w2.RecipientId 
            where f.Id = " & filerId & ") 
            select " & filerId & " as Id, 'X' as StateCode, '' as StateId, SUM(StateWages) as StateWagesTotal, 
            SUM(StateIncome) as StateIncomeTotal, SUM(LocalWages) as LocalWagesTotal, SUM(LocalIncome) as LocalIncomeTotal from w2states"
        End If

        ' Only the SQL text is returned; the caller runs it and reads the single aggregate row.
        Return sql

    End Function
End Class
