' Builds SQLite statement text for 1096 summary rows and for one W3 table rebuild; the methods
' only return strings, and the caller executes them. Get1096DataForPrint reads totals directly
' from one form-data table for printing. Create1096, Update1096 and DeleteTax1096 move totals
' already placed in a Temp1096 table into IrsFormData1096 rows marked FILING = 'P'. In those three
' methods taxForm is a flag column of IrsFormData1096, set to 1 on insert and matched on update
' and delete, while in Get1096DataForPrint it is a table name. The caller must create and fill
' Temp1096 before running the insert or update text.
Partial Public Class QueryBuilder
    ''' <summary>
    ''' Returns a query in two parts: an inner derived table t1 aggregates the filer's non-void
    ''' forms from the table named by taxForm, and the outer part joins Filer and BusinessEntity to
    ''' add the payer's name, address, tax id and contact fields. taxForm must equal one of the Case
    ''' labels below, because only those supply t1's select list. The ByRef parameters are only
    ''' read.
    ''' </summary>
    Public Shared Function Get1096DataForPrint(ByRef filerId As Integer, ByRef taxForm As String,
                                               ByRef isCorrected As Integer, ByRef isEfiled As Integer) As String
        Dim sqlQuery As String = String.Empty
        ' taxForm is used twice: here as the quoted FormType value returned with the row, and
        ' later after FROM as the table to read. With SQLite's || operator, AddressLine is NULL
        ' when either street line is NULL; otherwise the two lines are joined by one space, so an
        ' empty second line leaves a trailing space.
        sqlQuery = "SELECT t1.TotalFormCount, t1.FederalTaxWithheld, t1.TotalReportedAmount, t1.WithNEC,
            t1.Id, b.EntityName1, b.EntityName2, b.AddressStreetLine1 || ' ' || b.AddressStreetLine2 as AddressLine,
            b.AddressCity, b.AddressStateOrProvince, b.AddressCountryCode, b.AddressPostalCode,
            b.TaxId, b.Phone, b.Fax, b.CompContactName, b.CompContactEmail, '" & taxForm &
            "' AS FormType FROM ("

        ' Each branch yields the same five columns in the same order, Id, TotalFormCount,
        ' FederalTaxWithheld, TotalReportedAmount and WithNEC, so the outer select reads every
        ' form type alike. Forms without a withholding or amount field put SUM(IfNull(0, 0)),
        ' which is 0, in that slot.
        Select Case taxForm
            ' TotalFormCount is COUNT(1) over the joined rows, so it counts every non-void form
            ' row of the filer that passes the filters, one per form and not one per recipient.
            ' Example: two recipients with 3 and 2 forms give 5.
            Case "IrsFormData1098"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) As FederalTaxWithheld,
                            SUM(IfNull(frm.AmtMortgageInterest, 0)) +
                            SUM(IfNull(frm.AmtPointPaid, 0)) As TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1098E"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtLoanInterest, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' For 1098T and 1099A only the count carries information; both money columns come out
            ' as 0.
            Case "IrsFormData1098T"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099A"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' Each amount is wrapped in IfNull inside SUM so a column that is NULL on every row
            ' sums to 0 rather than NULL, which would otherwise make the whole added
            ' TotalReportedAmount NULL. Example: proceeds of 1000 and 200 plus bartering of 50
            ' give 1250.
            Case "IrsFormData1099B"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtProceeds, 0)) + 
                            SUM(IfNull(frm.AmtBartering, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099C"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtDebt, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Cap"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtAggregate, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Div"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtTotalDividends, 0)) +
                            SUM(IfNull(frm.AmtTotalCapital, 0)) +
                            SUM(IfNull(frm.AmtNonDividend, 0)) +
                            SUM(IfNull(frm.AmtNonCashLiquidation, 0)) +
                            SUM(IfNull(frm.AmtCashLiquidation, 0)) +
                            SUM(IfNull(frm.AmtExemptInterest, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' The 1099G total adds six column sums. Example: unemployment 4000 and state refunds
            ' 300, with the other four columns NULL, give 4300.
            Case "IrsFormData1099G"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtUnemployment, 0)) +
                            SUM(IfNull(frm.AmtStateRefunds, 0)) +
                            SUM(IfNull(frm.AmtRTAA, 0)) +
                            SUM(IfNull(frm.AmtGrants, 0)) +
                            SUM(IfNull(frm.AmtAgriculture, 0)) +
                            SUM(IfNull(frm.AmtMarketGain, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' For this table the withholding and amount columns have names without the Amt prefix
            ' used by the other form tables.
            Case "IrsFormData1099Int"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.FederalIncome, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.InterestIncome, 0)) +
                            SUM(IfNull(frm.USSavingsAndTreas, 0)) +
                            SUM(IfNull(frm.TaxExempt, 0)) +
                            SUM(IfNull(frm.MarketDiscount, 0)) +
                            SUM(IfNull(frm.BondPremium, 0)) +
                            SUM(IfNull(frm.BondPremiumOnTaxExempt, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Ltc"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossBenefits, 0)) +
                            SUM(IfNull(frm.AmtDeathBenefits, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' WithNEC is 1 when the summed nonemployee compensation is nonzero and 0 otherwise;
            ' that same sum is also part of TotalReportedAmount. Example: forms with 500 and 0 sum
            ' to 500, so WithNEC is 1; forms with 300 and -300 sum to 0, so WithNEC is 0.
            Case "IrsFormData1099Misc"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalIncomeTaxWithheld, 0)) As FederalTaxWithheld,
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
                            CASE SUM(IfNull(frm.AmtNONEeCompensatiON, 0))
                                WHEN 0 THEN
                                0
                                ELSE
                                1
                                END AS WithNEC "
            Case "IrsFormData1099Oid"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtOriginalIssue, 0)) +
                            SUM(IfNull(frm.AmtPeriodicInterest, 0)) +
                            SUM(IfNull(frm.AmtMaketDiscount, 0)) +
                            SUM(IfNull(frm.AmtAcquisition, 0)) +
                            SUM(IfNull(frm.AmtUsTreasury, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Patr"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtPatronage, 0)) +
                            SUM(IfNull(frm.AmtNonPatronage, 0)) +
                            SUM(IfNull(frm.AmtPerUnit, 0)) +
                            SUM(IfNull(frm.AmtRedemption, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Q"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' 1099Q, 1099R and 1099Sa all total AmtGrossDistribution, but only the 1099R branch
            ' also sums AmtFederalTax into FederalTaxWithheld.
            Case "IrsFormData1099R"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099S"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossProceeds, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Sa"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData3921"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtExercisePrice, 0)) +
                            SUM(IfNull(frm.AmtFairMarket, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData3922"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtFMVGrant, 0)) +
                            SUM(IfNull(frm.AmtFMVExercise, 0)) +
                            SUM(IfNull(frm.AmtExercisePrice, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData5498"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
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
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtESA, 0)) +
                            SUM(IfNull(frm.AmtRollover, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData5498Sa"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtTotalContributions, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' W2G is the last accepted table name; the Case labels are the full set of names this
            ' method supports.
            Case "IrsFormDataW2G"
                sqlQuery &= "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtReportWinnings, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
        End Select

        ' The inner joins keep only forms that link through a recipient to this filer, and the
        ' filerId filter means t1 holds at most one row. If no form qualifies, GROUP BY produces
        ' no group, so the whole query returns no row rather than a row of zeros.
        sqlQuery &= "FROM Filer f 
                    INNER JOIN Recipient r ON f.Id = r.FilerId 
                    INNER JOIN " & taxForm & " frm ON r.Id = frm.RecipientId
                    WHERE f.Id = " & filerId & " and frm.IsVoid = 0 "
        ' Only the value 1 narrows the result to corrected forms; any other value adds no filter,
        ' so corrected and uncorrected forms are both counted.
        If isCorrected = 1 Then
            sqlQuery &= " And frm.IsCorrected = " & isCorrected
        End If

        ' The value 2 keeps both filing modes; any other value, such as 0 or 1, keeps only forms
        ' whose IsEFile equals it. Example: isEfiled = 1 with isCorrected = 0 counts e-filed forms
        ' whether or not they are corrected.
        If isEfiled <> 2 Then
            sqlQuery &= " And frm.IsEFile = " & isEfiled
        End If

        ' Grouping by f.Id lets the aggregates run. The outer join back to Filer as f2 reaches
        ' FilerEntityId, which links to the BusinessEntity row that supplies the header fields; a
        ' filer without a matching BusinessEntity yields no row.
        sqlQuery &= " GROUP BY f.Id) AS t1 
                    INNER JOIN Filer f2 ON t1.Id = f2.Id
                    INNER JOIN BusinessEntity b ON b.id = f2.FilerEntityId"

        Return sqlQuery
    End Function

    ''' <summary>
    ''' Returns an INSERT that copies every Temp1096 row into IrsFormData1096 as a new row with
    ''' FILING = 'P' and the column named by taxForm set to 1. Temp1096 must already have
    ''' totalForms, FederalIncomeTaxWithheld, TotalAmount and FilerId columns. The insert adds rows
    ''' without checking for existing ones, so any earlier 'P' row for the same filer and flag stays
    ''' alongside the new one.
    ''' </summary>
    Public Shared Function Create1096(ByRef taxForm As String) As String
        Dim sqlQuery As String = String.Empty
        Dim insertQuery As String = String.Empty

        sqlQuery = "INSERT INTO IrsFormData1096 (TotalFormCount, FederalTaxWithheld, 
                TotalReportedAmount, IsNonEeCompensationOn1099Misc, 
                FilerId, " & taxForm & ", FILING) 
                SELECT totalForms, FederalIncomeTaxWithheld, 
                TotalAmount, "
        ' Only the IsFiled1099Misc flag reads Temp1096's WithNEC column into
        ' IsNonEeCompensationOn1099Misc, so Temp1096 needs that column only in that case; every
        ' other flag stores 0.
        If (taxForm = "IsFiled1099Misc") Then
            insertQuery = "WithNEC"
        Else
            insertQuery = "0"
        End If

        ' The literal 1 fills the taxForm column and 'P' fills FILING, which are the values
        ' Update1096 and DeleteTax1096 later match on.
        sqlQuery &= insertQuery & ", FilerId, 1, 'P' FROM TEMP1096;"

        Return sqlQuery

    End Function

    ''' <summary>
    ''' Returns an UPDATE that refreshes the count, reported amount and withholding of existing 'P'
    ''' rows flagged by the taxForm column, taking the values from the Temp1096 row with the same
    ''' filer id. IsNonEeCompensationOn1099Misc is left unchanged.
    ''' </summary>
    Public Shared Function Update1096(ByRef taxForm As String) As String
        Dim sqlQuery As String = String.Empty

        ' Each SET column uses its own correlated subquery on filer id. The WHERE limits the
        ' update to flagged 'P' rows whose filer appears in Temp1096, so other rows keep their
        ' values instead of being set to NULL. If Temp1096 holds several rows for one filer, each
        ' subquery takes the first row SQLite returns.
        sqlQuery = "UPDATE IrsFormData1096 SET TotalFormCount = (SELECT t2.totalForms FROM Temp1096 t2 
                WHERE t2.filerid = IrsFormData1096.filerid),
                TotalReportedAmount = (SELECT t2.TotalAmount FROM Temp1096 t2 
                WHERE t2.filerid = IrsFormData1096.filerid),
                FederalTaxWithheld = (SELECT t2.FederalIncomeTaxWithheld FROM Temp1096 t2 
                WHERE t2.filerid = IrsFormData1096.filerid)    
                WHERE FilerId IN (SELECT filerId FROM Temp1096 t2 
                WHERE t2.filerid= IrsFormData1096.Filerid 
                AND irsformdata1096." & taxForm & " = 1 and IrsFormData1096.FILING='P')"

        Return sqlQuery

    End Function

    ''' <summary>
    ''' Returns a DELETE that removes only the 'P' rows of one filer whose taxForm flag column is 1;
    ''' rows with other flags or another FILING value stay.
    ''' </summary>
    Public Shared Function DeleteTax1096(ByRef filerId As Integer, ByRef taxForm As String) As String
        Dim sqlQuery As String = String.Empty
        ' filerId is written into the text as a number, and taxForm as a bare column name.
        sqlQuery = "DELETE From IrsFormData1096 WHERE FilerId = " & filerId _
            & " AND FILING = 'P' AND " & taxForm & "=1;"
        Return sqlQuery
    End Function

    Public Shared Function CreateTableW3() As String

        Return "DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 0;
				CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormDataW3;
				DROP TABLE IrsFormDataW3;
				CREATE TABLE IrsFormDataW3 (
					Id                       INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
					FilerId                  INT,
					ControlNo                VARCHAR (11)    COLLATE NOCASE,
					is941                    BOOLEAN         DEFAULT (0),
					isMilitary               BOOLEAN         DEFAULT (0),
					is943                    BOOLEAN         DEFAULT (0),
					is944                    BOOLEAN         DEFAULT (0),
					isCT1                    BOOLEAN         DEFAULT (0),
					isHousehold              BOOLEAN         DEFAULT (0),
					isMedicare               BOOLEAN         DEFAULT (0),
					isNoneApply              BOOLEAN         DEFAULT (0),
					is501c                   BOOLEAN         DEFAULT (0),
					isNon501c                BOOLEAN         DEFAULT (0),
					isStateLocal             BOOLEAN         DEFAULT (0),
					isFederal                BOOLEAN         DEFAULT (0),
					IsSickPay                BIT             DEFAULT (0),
					W2Num                    INTEGER,
					Establishment            VARCHAR (30)    COLLATE NOCASE,
					OtherEIN                 VARCHAR (11)    COLLATE NOCASE,
					OfficeOnly               VARCHAR (30)    COLLATE NOCASE,
					EmployerFaxNum           VARCHAR (30)    COLLATE NOCASE,
					SumWages                 DECIMAL (16, 2),
					SumFedIncomeTWH          DECIMAL (16, 2),
					SumSSWages               DECIMAL (16, 2),
					SumSSTWH                 DECIMAL (16, 2),
					SumMedicareWagesTips     DECIMAL (16, 2),
					SumMedicareTWH           DECIMAL (16, 2),
					SumSSTips                DECIMAL (16, 2),
					SumAllocatedTips         DECIMAL (16, 2),
					SumDependentCareBenefits DECIMAL (16, 2),
					SumNonqualifiedPlans     DECIMAL (16, 2),
					SumDeferred              DECIMAL (16, 2),
					ThirdPartySickPay        VARCHAR (30)    COLLATE NOCASE,
					AmtThirdPartyIncomeTax   DECIMAL (16, 2),
					StateCode                VARCHAR (2),
					StateId                  VARCHAR (20),
					SumStateWages            DECIMAL (16, 2),
					SumStateTax              DECIMAL (16, 2),
					SumLocalWages            DECIMAL (16, 2),
					SumLocalTax              DECIMAL (16, 2),
					IsEfile                  BOOLEAN);
				INSERT INTO IrsFormDataW3 (Id, FilerId, ControlNo, is941, isMilitary, is943, is944, isCT1, isHousehold, isMedicare,
                    isNoneApply, is501c, isNon501c, isStateLocal, isFederal, IsSickPay, W2Num, Establishment, OtherEIN, OfficeOnly,
                    EmployerFaxNum, SumWages, SumFedIncomeTWH, SumSSWages, SumSSTWH, SumMedicareWagesTips, SumMedicareTWH, SumSSTips,
                    SumAllocatedTips, SumDependentCareBenefits, SumNonqualifiedPlans, SumDeferred, ThirdPartySickPay,
                    AmtThirdPartyIncomeTax, StateCode, StateId, SumStateWages, SumStateTax, SumLocalWages, SumLocalTax, IsEfile)
				SELECT Id, FilerId, ControlNo, is941, isMilitary, is943, is944, isCT1, isHousehold, isMedicare,
					isNoneApply, is501c, isNon501c, isStateLocal, isFederal, IsSickPay, W2Num, Establishment, OtherEIN, OfficeOnly,
					EmployerFaxNum, SumWages, SumFedIncomeTWH, SumSSWages, SumSSTWH, SumMedicareWagesTips, SumMedicareTWH, SumSSTips,
					SumAllocatedTips, SumDependentCareBenefits, SumNonqualifiedPlans, SumDeferred, ThirdPartySickPay, AmtThirdPartyIncomeTax,
					StateCode, StateId, SumStateWages, SumStateTax, SumLocalWages, SumLocalTax, IsEfile FROM sqlitestudio_temp_table;
				DROP TABLE sqlitestudio_temp_table;
				PRAGMA foreign_keys = 1;"
    End Function

End Class
