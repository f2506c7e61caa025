' Builds the SQL text for a one-row summary of a filer's forms of one tax-form type. The summary
' holds the form count, the printed count, the federal tax withheld, the total reported amount and
' a nonemployee-compensation flag. The caller names the form table in taxForm. That value chooses
' which amount columns are summed and is also used as the joined table name. Optional filters on
' the corrected and e-file flags are appended at the end. Only the query string is returned, and
' running it is left to the caller.
Imports LanraNix.Common.Domain.DTO
Imports System.Data.SQLite
Imports LanraNix.Utilities.SQLiteStatic

Partial Public Class QueryBuilder

    ''' <summary>
    ''' Although every argument is ByRef, none is assigned here, so the caller's variables are
    ''' unchanged. The text always starts with Id, TotalFormCount and TotalPrinted, and each Select
    ''' Case branch appends the same three columns after them.
    ''' </summary>
    Public Shared Function Get1096Data(ByRef filerId As Integer, ByRef taxForm As String, ByRef isCorrected As Integer, ByRef isEfiled As Integer) As String
        Dim qry As String = String.Empty
        ' There is no GROUP BY, so SQLite returns exactly one row. COUNT(1) counts joined form
        ' rows, and TotalPrinted adds 1 for each row whose IsPrinted is 1. With no matching rows,
        ' the count is 0 while the SUMs and the bare f.Id come back NULL.
        qry = "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                SUM(CASE when frm.IsPrinted = 1 then 1 else 0 end) TotalPrinted, "
        ' Each branch appends FederalTaxWithheld, TotalReportedAmount and WithNEC in that order,
        ' so a reader of the result sees the same columns whatever the form.
        Select Case taxForm
            Case "IrsFormData1098"
                ' SUM(IfNull(0, 0)) adds 0 per row, so forms without a withholding column still
                ' return a FederalTaxWithheld column. IfNull turns a NULL amount into 0 before
                ' summing. For example, rows with interest 1000 and points NULL plus interest 200
                ' and points 50 give 1000 + 250 = 1250.
                qry = qry + "SUM(IfNull(0, 0)) As FederalTaxWithheld,
                            SUM(IfNull(frm.AmtMortgageInterest, 0)) +
                            SUM(IfNull(frm.AmtPointPaid, 0)) As TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1098E"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtLoanInterest, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' For this form and the 1099A branch, both amount columns are fixed at zero, so only
            ' the counts carry information.
            Case "IrsFormData1098T"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099A"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' Proceeds and bartering are summed separately and then added. For example, proceeds
            ' 300 and 700 with bartering 100 give 1000 + 100 = 1100.
            Case "IrsFormData1099B"
                qry = qry + "SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtProceeds, 0)) + 
                            SUM(IfNull(frm.AmtBartering, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099C"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtDebt, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Cap"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtAggregate, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Div"
                qry = qry + "SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtTotalDividends, 0)) +
                            SUM(IfNull(frm.AmtTotalCapital, 0)) +
                            SUM(IfNull(frm.AmtNonDividend, 0)) +
                            SUM(IfNull(frm.AmtNonCashLiquidation, 0)) +
                            SUM(IfNull(frm.AmtCashLiquidation, 0)) +
                            SUM(IfNull(frm.AmtExemptInterest, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099G"
                qry = qry + "SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtUnemployment, 0)) +
                            SUM(IfNull(frm.AmtStateRefunds, 0)) +
                            SUM(IfNull(frm.AmtRTAA, 0)) +
                            SUM(IfNull(frm.AmtGrants, 0)) +
                            SUM(IfNull(frm.AmtAgriculture, 0)) +
                            SUM(IfNull(frm.AmtMarketGain, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Int"
                ' This table's columns have no Amt prefix, and withholding is read from
                ' FederalIncome rather than AmtFederalTax.
                qry = qry + "SUM(IfNull(frm.FederalIncome, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.InterestIncome, 0)) +
                            SUM(IfNull(frm.USSavingsAndTreas, 0)) +
                            SUM(IfNull(frm.TaxExempt, 0)) +
                            SUM(IfNull(frm.MarketDiscount, 0)) +
                            SUM(IfNull(frm.BondPremium, 0)) +
                            SUM(IfNull(frm.BondPremiumOnTaxExempt, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Ltc"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossBenefits, 0)) +
                            SUM(IfNull(frm.AmtDeathBenefits, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Misc"
                ' Ten amount columns feed the total. WithNEC is the only computed flag among the
                ' branches. It is 1 when the summed nonemployee compensation column is non-zero,
                ' including negative sums, and 0 otherwise. For example, rows of 500 and NULL sum
                ' to 500, giving 1. The outer IfNull maps the NULL that SUM returns over zero rows
                ' to 0.
                qry = qry + "SUM(IfNull(frm.AmtFederalIncomeTaxWithheld, 0)) As FederalTaxWithheld,
                            SUM(IfNull(frm.AmtRent, 0)) + 
                            SUM(IfNull(frm.AmtRoyalties, 0)) + 
                            SUM(IfNull(frm.AmtOtherIncome, 0)) + 
                            SUM(IfNull(frm.AmtFishingBoatProceeds, 0)) + 
                            SUM(IfNull(frm.AmtMedicalPayments, 0)) + 
                            SUM(IfNull(frm.AmtNONEeCompensatiON, 0)) + 
                            SUM(IfNull(frm.AmtSubstitutePayInLieuDivOrInt, 0)) + 
                            SUM(IfNull(frm.AmtCropInsuranceProceeds, 0)) + 
                            SUM(IfNull(frm.AmtExcessGoldParachutePmt, 0)) + 
                            SUM(IfNull(frm.AmtGrossProceedsPaidAttorney, 0)) AS TotalReportedAmount,
                            CASE IfNull(SUM(IfNull(frm.AmtNONEeCompensatiON, 0)), 0)
                                WHEN 0 THEN
                                0
                                ELSE
                                1
                                END AS WithNEC "
            Case "IrsFormData1099Oid"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtOriginalIssue, 0)) +
                            SUM(IfNull(frm.AmtPeriodicInterest, 0)) +
                            SUM(IfNull(frm.AmtMaketDiscount, 0)) +
                            SUM(IfNull(frm.AmtAcquisition, 0)) +
                            SUM(IfNull(frm.AmtUsTreasury, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Patr"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtPatronage, 0)) +
                            SUM(IfNull(frm.AmtNonPatronage, 0)) +
                            SUM(IfNull(frm.AmtPerUnit, 0)) +
                            SUM(IfNull(frm.AmtRedemption, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Q"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099R"
                ' Withholding here comes from AmtFederalTax, and the total is the gross
                ' distribution alone.
                qry = qry + "SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099S"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossProceeds, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Sa"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData3921"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtExercisePrice, 0)) +
                            SUM(IfNull(frm.AmtFairMarket, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData3922"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtFMVGrant, 0)) +
                            SUM(IfNull(frm.AmtFMVExercise, 0)) +
                            SUM(IfNull(frm.AmtExercisePrice, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' Eleven contribution and value columns are added into a single total. A NULL in any
            ' of them counts as 0 for that row.
            Case "IrsFormData5498"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtIraContributions, 0)) +
                            SUM(IfNull(frm.AmtRollover, 0)) +
                            SUM(IfNull(frm.AmtRothIraConversion, 0)) +
                            SUM(IfNull(frm.AmtRecharacterized, 0)) +
                            SUM(IfNull(frm.AmtFairMarket, 0)) +
                            SUM(IfNull(frm.AmtSEP, 0)) +
                            SUM(IfNull(frm.AmtSIMPLE, 0)) +
                            SUM(IfNull(frm.AmtRothIRA, 0)) +
                            SUM(IfNull(frm.AmtRMD, 0)) +
                            SUM(IfNull(frm.AmtPostponed, 0)) +
                            SUM(IfNull(frm.AmtRepayments, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData5498Esa"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtESA, 0)) +
                            SUM(IfNull(frm.AmtRollover, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData5498Sa"
                qry = qry + "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtTotalContributions, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' W-2G rows report winnings as the total and take withholding from AmtFederalTax.
            Case "IrsFormDataW2G"
                qry = qry + "SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtReportWinnings, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
        End Select
        ' The table name is wrapped in square brackets, with any "]" doubled, so the whole taxForm
        ' value is read as one identifier. The inner joins keep only form rows reached through
        ' recipients of this filer. filerId is an Integer, so it is inserted as plain digits.
        qry = qry +
                "FROM Filer f 
                    INNER JOIN Recipient r ON f.Id = r.FilerId 
                    INNER JOIN [" & Replace(taxForm, "]", "]]") & "] frm ON r.Id = frm.RecipientId
                    WHERE f.Id = " & filerId

        ' Only the value 1 adds a filter. Any other isCorrected value leaves corrected and
        ' uncorrected rows both counted.
        If isCorrected = 1 Then
            qry = qry + " And frm.IsCorrected = " & isCorrected
        End If

        ' The value 2 means the e-file flag is not filtered. Any other value is compared
        ' literally, so 0 keeps rows with IsEFile = 0.
        If isEfiled <> 2 Then 'if it is not 2, then it is 0 or 1 only needs to be considered
            qry = qry + " And frm.IsEFile = " & isEfiled
        End If

        ' Each appended condition starts with a space, which keeps it apart from the digits of
        ' filerId in the returned text.
        Return qry
    End Function


End Class
