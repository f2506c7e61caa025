Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports System.Data.SqlClient
Imports System.Data.SqlDbType
Imports System.Data.Sql
Imports System.Security.Cryptography.SHA512
Imports System.Text.RegularExpressions

Partial Public Class QueryBuilder

#Region "Member Variables"

#End Region

#Region "Public Methods"

    ''' <summary>
    ''' Returns SQL text for SQLite, and the caller executes it. It returns one row for the
    ''' filer and correction year: statement totals, code totals and the optional W-3c form
    ''' data. A filer with no matching correction rows gets no row at all, because both
    ''' subqueries are inner-joined. The ByRef parameters are never reassigned here.
    ''' </summary>
    Public Shared Function GetW3CTaxDataForPrinting(ByRef filerId As Integer, ByRef statecode As String, ByRef stateid As String, ByRef statecodeCorrected As String, ByRef stateidCorrected As String, ByRef yearCorrected As String) As String
        ' The query is built in the order it reads: the outer select list, then the totals
        ' subquery sw2c grouped per filer, then the code subquery sw2ccodes grouped first per
        ' PERSID and then per filer, and finally the left join to the W-3c form row. Each fragment
        ' ends where the next one starts, so a fragment cannot be moved. statecodeCorrected must
        ' not be Nothing, because its Length is read. statecode, stateid and yearCorrected may be
        ' Nothing, because EscapeSqlText turns Nothing into an empty literal. filerId is an
        ' Integer and is concatenated without quotes. An empty statecodeCorrected drops every
        ' state filter, so the totals cover all statements for that year.
        Dim query As String = String.Empty

        ' YearCorrected is selected as a literal from the parameter, not from w3c, so it is
        ' present even when no W-3c form row exists.
        query = "select sw2c.*, w3c.FilerId, w3c.IsSickPay, '" & EscapeSqlText(yearCorrected) & "' as YearCorrected, w3c.EinCorrect, 
            w3c.StateCodeReported, w3c.EstablishmentReported, w3c.EstablishmentCorrect, w3c.StateIdReported, 
            w3c.StateCodeCorrect, w3c.StateIdCorrect,
            w3c.Explanation1, w3c.Explanation2, w3c.IsYes, w3c.IsNo, w3c.ReturnDate, w3c.EmployerFaxNum, w3c.FILING, 
            w3c.ThirdPartyTaxReported, w3c.ThirdPartyTaxCorrect,  
            sw2ccodes.SumCodeAmtReported, sw2ccodes.SumCodeAmtCorrect, sw2ccodes.w2cNum, sw2ccodes.HasCodeReported, 
            sw2ccodes.HasCodeCorrect from (select f.Id, f.TaxId, f.name1, f.name2, f.address1, f.address2, f.city, 
            f.CountryCode, f.state, f.zip, f.Type, f.Kind, f.Phone, f.contactname, f.CompContactEmail,	f.EmployerFaxNum, " & If(statecodeCorrected.Length > 0, "'" & EscapeSqlText(statecodeCorrected) & "' as StateCodeCorrect, '" & EscapeSqlText(stateidCorrected) & "' as StateIdCorrect, ", "")

        ' These literal columns must be appended before the SUM list. The preceding fragment
        ' ends with ", ", and each literal pair ends with ", " so the SUMs can follow
        ' directly.
        If statecodeCorrected.Length > 0 Then
            ' The reported state pair is emitted only alongside the corrected pair, so that
            ' both pairs are either present or absent together.
            query = query & "'" & EscapeSqlText(statecode) & "' as StateCodeReported, '" & EscapeSqlText(stateid) & "' as StateIdReported, "
        End If

        ' The state and local totals add slot 1 and slot 2. Example: state tax sums of 300 and
        ' 50 give SumStateTaxReported = 350. Both slots are added even under a state filter,
        ' so a statement matching the state in slot 1 also contributes its slot 2 amount. A
        ' slot that is NULL on every row counts as 0.
        query = query & "SUM(w2c.WagesReported) as SumWagesReported, 
                SUM(w2c.FederalTaxReported) as SumFedTaxTWHReported, 
                SUM(w2c.SSWagesReported) as SumSSWagesReported, 
                SUM(w2c.SStaxReported) as SumSSTWHReported, 
                SUM(w2c.MedicareWagesReported) as SumMedicareWagesTipsReported, 
                SUM(w2c.MedicareTaxReported) as SumMedicareTWHReported, 
                SUM(w2c.SStipsReported) as SumSSTipsReported, 
                SUM(w2c.AllocatedTipsReported) as SumAllocatedTipsReported, 
                SUM(w2c.DependentCareReported) as SumDependentCareBenefitsReported, 
                SUM(w2c.NonqualifiedPlansReported) as SumNonqualifiedPlansReported, 
                IFNULL(SUM(w2c.AmtStateTax1Reported),0) + IFNULL(SUM(w2c.AmtStateTax2Reported),0) as SumStateTaxReported, 
                IFNULL(SUM(w2c.AmtStateWages1Reported),0) + IFNULL(SUM(w2c.AmtStateWages2Reported),0) as SumStateWagesReported, 
                IFNULL(SUM(w2c.AmtLocalWages1Reported),0) + IFNULL(SUM(w2c.AmtLocalWages2Reported),0) as SumLocalWagesReported, 
                IFNULL(SUM(w2c.AmtLocalTax1Reported),0) + IFNULL(SUM(w2c.AmtLocalTax2Reported),0) as SumLocalTaxReported,  
                SUM(w2c.WagesCorrect) as SumWagesCorrect, 
                SUM(w2c.FederalTaxCorrect) as SumFedTaxTWHCorrect, 
                SUM(w2c.SSWagesCorrect) as SumSSWagesCorrect, 
                SUM(w2c.SStaxCorrect) as SumSSTWHCorrect, 
                SUM(w2c.MedicareWagesCorrect) as SumMedicareWagesTipsCorrect, 
                SUM(w2c.MedicareTaxCorrect) as SumMedicareTWHCorrect, 
                SUM(w2c.SSTipsCorrect) as SumSSTipsCorrect, 
                SUM(w2c.AllocatedTipsCorrect) as SumAllocatedTipsCorrect, 
                SUM(w2c.DependentCareCorrect) as SumDependentCareBenefitsCorrect, 
                SUM(w2c.NonqualifiedPlansCorrect) as SumNonqualifiedPlansCorrect, 
                IFNULL(SUM(w2c.AmtStateTax1Correct),0) + IFNULL(SUM(w2c.AmtStateTax2Correct),0) as SumStateTaxCorrect, 
                IFNULL(SUM(w2c.AmtStateWages1Correct),0) + IFNULL(SUM(w2c.AmtStateWages2Correct),0) as SumStateWagesCorrect, 
                IFNULL(SUM(w2c.AmtLocalWages1Correct),0) + IFNULL(SUM(w2c.AmtLocalWages2Correct),0) as SumLocalWagesCorrect, 
                IFNULL(SUM(w2c.AmtLocalTax1Correct),0) + IFNULL(SUM(w2c.AmtLocalTax2Correct),0) as SumLocalTaxCorrect  
                
                from vwFilers f inner join Recipient r on f.Id = r.FilerId 
                inner join viewFormW2CPerRecipientPerFiler w2c on r.Id = w2c.PERSID 
                where f.Id = " & filerId & " and w2c.YearCorrected= " & "'" & EscapeSqlText(yearCorrected) & "' "

        ' A statement matches when either state slot has both the corrected and the reported
        ' code equal to the requested pair. A match on slot 1's corrected code with slot 2's
        ' reported code does not count.
        If statecodeCorrected.Length > 0 Then
            ' The same corrected and reported pair is repeated in the code subquery's filter
            ' further down.
            query = query & " And ((w2c.StateCode1Correct = '" & EscapeSqlText(statecodeCorrected) & "' and w2c.StateCode1Reported = '" & EscapeSqlText(statecode) & "') or (w2c.StateCode2Correct = '" & EscapeSqlText(statecodeCorrected) & "' and w2c.StateCode2Reported = '" & EscapeSqlText(statecode) & "'))"
        End If

        ' This closes the totals subquery. Below it, code amounts are pivoted once per
        ' recipient (PERSID) and then summed per filer. Within one recipient, each slot A–D
        ' takes the MAX over that recipient's rows, and the four slots are then added.
        ' Example: slot A holds code D at 1500 and slot C holds D at 200, so ReportedD = 1700
        ' and ReportedHasD = 2.
        query = query & " group by f.Id, f.TaxId, f.name1, f.name2, f.address1, f.address2, f.city, f.CountryCode, f.state, 
                f.zip, f.Type, f.Kind, f.Phone, f.contactname, f.CompContactEmail, f.EmployerFaxNum ) sw2c 
                inner join (select f.Id, SUM(c.ReportedD) + SUM(c.ReportedE) + SUM(c.ReportedF) + SUM(c.ReportedG) + 
                SUM(c.ReportedH) + SUM(c.ReportedS) + SUM(c.ReportedY) + SUM(c.ReportedAA) + SUM(c.ReportedBB) + 
                SUM(c.ReportedEE) as SumCodeAmtReported, 
                SUM(c.CorrectD) + SUM(c.CorrectE) + SUM(c.CorrectF) + SUM(c.CorrectG) + 
                SUM(c.CorrectH) + SUM(c.CorrectS) + SUM(c.CorrectY) + SUM(c.CorrectAA) + 
                SUM(c.CorrectBB) + SUM(c.CorrectEE) as SumCodeAmtCorrect, 
                SUM(c.ReportedHasD) + SUM(c.ReportedHasE) + 
                SUM(c.ReportedHasF) + SUM(c.ReportedHasG) + SUM(c.ReportedHasH) + SUM(c.ReportedHasS) + 
                SUM(c.ReportedHasY) + SUM(c.ReportedHasAA) + SUM(c.ReportedHasBB) + SUM(c.ReportedHasEE) as HasCodeReported, 
                SUM(c.CorrectHasD) + SUM(c.CorrectHasE) + SUM(c.CorrectHasF) + SUM(c.CorrectHasG) + 
                SUM(c.CorrectHasH) + SUM(c.CorrectHasS) + SUM(c.CorrectHasY) + SUM(c.CorrectHasAA) + 
                SUM(c.CorrectHasBB) + SUM(c.CorrectHasEE) as HasCodeCorrect, 
                Count(*) as w2cNum from Filer f inner join (select f.Id as fId, w2c.PERSID,
                MAX(case w2c.ReportedCodeA when 'D' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'D' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'D' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'D' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedD',
                MAX(case w2c.ReportedCodeA when 'E' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'E' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'E' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'E' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedE',
                MAX(case w2c.ReportedCodeA when 'F' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'F' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'F' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'F' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedF',
                MAX(case w2c.ReportedCodeA when 'G' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'G' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'G' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'G' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedG',
                MAX(case w2c.ReportedCodeA when 'H' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'H' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'H' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'H' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedH',
                MAX(case w2c.ReportedCodeA when 'S' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'S' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'S' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'S' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedS',
                MAX(case w2c.ReportedCodeA when 'Y' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'Y' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'Y' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'Y' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedY',
                MAX(case w2c.ReportedCodeA when 'AA' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'AA' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'AA' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'AA' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedAA',
                MAX(case w2c.ReportedCodeA when 'BB' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'BB' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'BB' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'BB' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedBB',
                MAX(case w2c.ReportedCodeA when 'EE' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'EE' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'EE' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'EE' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedEE',
                MAX(case w2c.ReportedCodeA when 'D' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'D' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'D' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'D' then 1 else 0 end) as 'ReportedHasD',
                MAX(case w2c.ReportedCodeA when 'E' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'E' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'E' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'E' then 1 else 0 end) as 'ReportedHasE',
                MAX(case w2c.ReportedCodeA when 'F' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'F' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'F' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'F' then 1 else 0 end) as 'ReportedHasF',
                MAX(case w2c.ReportedCodeA when 'G' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'G' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'G' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'G' then 1 else 0 end) as 'ReportedHasG',
                MAX(case w2c.ReportedCodeA when 'H' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'H' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'H' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'H' then 1 else 0 end) as 'ReportedHasH',
                MAX(case w2c.ReportedCodeA when 'S' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'S' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'S' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'S' then 1 else 0 end) as 'ReportedHasS',
                MAX(case w2c.ReportedCodeA when 'Y' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'Y' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'Y' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'Y' then 1 else 0 end) as 'ReportedHasY',
                MAX(case w2c.ReportedCodeA when 'AA' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'AA' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'AA' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'AA' then 1 else 0 end) as 'ReportedHasAA',
                MAX(case w2c.ReportedCodeA when 'BB' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'BB' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'BB' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'BB' then 1 else 0 end) as 'ReportedHasBB',
                MAX(case w2c.ReportedCodeA when 'EE' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'EE' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'EE' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'EE' then 1 else 0 end) as 'ReportedHasEE',

                MAX(case w2c.CorrectCodeA when 'D' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'D' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'D' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'D' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectD',
                MAX(case w2c.CorrectCodeA when 'E' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'E' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'E' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'E' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectE',
                MAX(case w2c.CorrectCodeA when 'F' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'F' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'F' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'F' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectF',
                MAX(case w2c.CorrectCodeA when 'G' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'G' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'G' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'G' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectG',
                MAX(case w2c.CorrectCodeA when 'H' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'H' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'H' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'H' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectH',
                MAX(case w2c.CorrectCodeA when 'S' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'S' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'S' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'S' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectS',
                MAX(case w2c.CorrectCodeA when 'Y' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'Y' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'Y' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'Y' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectY',
                MAX(case w2c.CorrectCodeA when 'AA' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'AA' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'AA' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'AA' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectAA',
                MAX(case w2c.CorrectCodeA when 'BB' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'BB' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'BB' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'BB' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectBB',
                MAX(case w2c.CorrectCodeA when 'EE' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'EE' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'EE' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'EE' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectEE',
                MAX(case w2c.CorrectCodeA when 'D' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'D' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'D' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'D' then 1 else 0 end) as 'CorrectHasD',
                MAX(case w2c.CorrectCodeA when 'E' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'E' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'E' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'E' then 1 else 0 end) as 'CorrectHasE',
                MAX(case w2c.CorrectCodeA when 'F' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'F' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'F' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'F' then 1 else 0 end) as 'CorrectHasF',
                MAX(case w2c.CorrectCodeA when 'G' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'G' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'G' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'G' then 1 else 0 end) as 'CorrectHasG',
                MAX(case w2c.CorrectCodeA when 'H' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'H' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'H' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'H' then 1 else 0 end) as 'CorrectHasH',
                MAX(case w2c.CorrectCodeA when 'S' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'S' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'S' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'S' then 1 else 0 end) as 'CorrectHasS',
                MAX(case w2c.CorrectCodeA when 'Y' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'Y' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'Y' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'Y' then 1 else 0 end) as 'CorrectHasY',
                MAX(case w2c.CorrectCodeA when 'AA' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'AA' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'AA' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'AA' then 1 else 0 end) as 'CorrectHasAA',
                MAX(case w2c.CorrectCodeA when 'BB' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'BB' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'BB' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'BB' then 1 else 0 end) as 'CorrectHasBB',
                MAX(case w2c.CorrectCodeA when 'EE' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'EE' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'EE' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'EE' then 1 else 0 end) as 'CorrectHasEE' 
                from vwFilers f inner join Recipient r on f.Id = r.FilerId 
                inner join viewFormW2CPerRecipientPerFiler w2c on r.Id = w2c.PERSID 
                where f.Id = " & filerId & " and w2c.YearCorrected = " & "'" & EscapeSqlText(yearCorrected) & "' "

        ' This must stay identical to the state filter on the totals subquery. The two
        ' subqueries are joined on filer Id, so differing filters would pair totals and code
        ' sums taken from different statements.
        If statecodeCorrected.Length > 0 Then
            ' The trailing space keeps the following "group by" separated from the closing
            ' parenthesis.
            query = query & " And ((w2c.StateCode1Correct = '" & EscapeSqlText(statecodeCorrected) & "' and w2c.StateCode1Reported = '" & EscapeSqlText(statecode) & "') or (w2c.StateCode2Correct = '" & EscapeSqlText(statecodeCorrected) & "' and w2c.StateCode2Reported = '" & EscapeSqlText(statecode) & "')) "
        End If

        ' The W-3c form data is left-joined, so its columns come back NULL when no form row
        ' exists for the filer and year. YearCorrected is still filled from the literal in the
        ' select list. More than one form row for the same filer and year would repeat the
        ' totals row once per form row.
        query = query & " group by f.Id, w2c.PERSID) c on f.Id = c.fId group by f.Id) sw2ccodes 
                on sw2c.Id = sw2ccodes.Id  left join IrsFormDataW3C w3c on sw2c.Id = w3c.FilerId and w3c.YearCorrected = " & "'" & EscapeSqlText(yearCorrected) & "';"


        ' Only the text is built here. Nothing runs against a database in this method.
        Return query

    End Function

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a '...' SQL literal. Example:
    ''' O'Brien becomes O''Brien. This is only valid inside single quotes and does nothing for
    ''' text placed outside a literal.
    ''' </summary>
    Private Shared Function EscapeSqlText(ByVal value As String) As String
        ' Nothing is turned into an empty string, so callers get an empty literal instead of a
        ' NullReferenceException from Replace.
        If value Is Nothing Then
            ' An empty result makes the caller emit ''. For yearCorrected, that turns the filter
            ' into w2c.YearCorrected = '', which matches only rows whose stored value is empty
            ' text and never matches NULL.
            Return String.Empty
        End If
        ' Every quote is doubled, including quotes that are already paired. Example: a''b becomes
        ' a''''b, so escaping a value twice corrupts it. Backslashes and all other characters pass
        ' through unchanged. That is enough inside a SQLite string literal, which ends only at an
        ' unpaired single quote and has no backslash escapes.
        Return value.Replace("'", "''")
    End Function

#End Region

End Class
