Imports System.Data.SQLite

Partial Public Class QueryBuilder
    ''' <summary>
    ''' Rebuilds IrsFormData1099b in place. It copies the rows out, drops the table, recreates it
    ''' with the schema below, and copies the rows back. The INSERT and SELECT column lists must
    ''' stay in the same order. Every listed column must exist in the old table, or the copy-back
    ''' fails after the original table is already gone.
    ''' </summary>
    Public Shared Function CreateTable1099B() As String
        ' The script is one string of semicolon-separated statements, and the caller must run
        ' every statement in order. The first DROP TABLE IF EXISTS clears a temp table left behind
        ' by an interrupted earlier run, so the CREATE TABLE AS SELECT that follows does not fail
        ' on a name that is already taken. CREATE TABLE AS SELECT copies only values, not keys,
        ' constraints or collations. That is why the INSERT passes Id explicitly: each row keeps
        ' its old key, and rows elsewhere that hold these Ids still match.
        Return "DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 0;
				CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormData1099b;
				DROP TABLE IrsFormData1099b;
				CREATE TABLE IrsFormData1099b (
					Id                       INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
					RecipientId              INTEGER         NOT NULL,
					IrsForm1096Id            INT,
					RecipientIrsFormDataId   INT,
					AccountNumber            NCHAR (20)      COLLATE NOCASE,
					CUSIP                    NCHAR (20)      COLLATE NOCASE,
					IsFATCA                  BIT             NOT NULL,
					IsSecondTaxIdNoted       BIT             NOT NULL,
					FORM8949Code             NCHAR (1)       COLLATE NOCASE,
					FORM8949CodeDescription  NCHAR (370)     COLLATE NOCASE,
					PropertyDescription      NCHAR (40)      COLLATE NOCASE,
					DateAcquired             DATE            COLLATE NOCASE,
					DateSold                 DATE            COLLATE NOCASE,
					AmtProceeds              DECIMAL (13, 2),
					AmtCost                  DECIMAL (13, 2),
					AmtMarketDiscount        DECIMAL (13, 2),
					AmtWashSales             DECIMAL (13, 2),
					IsShortTerm              BIT             NOT NULL,
					IsLongTerm               BIT             NOT NULL,
					IsOrdinary               BIT             NOT NULL,
					IsIrsReported            BIT             NOT NULL,
					AmtFederalTax            DECIMAL (13, 2),
					IsNoncovered             BIT             NOT NULL,
					IsGrossProceeds          BIT             NOT NULL,
					IsNetProceeds            BIT             NOT NULL,
					IsLossNotAllowed         BIT             NOT NULL,
					AmtCurrentClosedContract DECIMAL (13, 2),
					AmtPriorOpenContract     DECIMAL (13, 2),
					AmtCurrentOpenContract   DECIMAL (13, 2),
					AmtAggregateProfit       DECIMAL (13, 2),
					IsCollectibles           BIT             NOT NULL,
					AmtBartering             DECIMAL (13, 2),
					State1                   NCHAR (2)       COLLATE NOCASE,
					State2                   NCHAR (2)       COLLATE NOCASE,
					StateIdNo1               NCHAR (20)      COLLATE NOCASE,
					StateIdNo2               NCHAR (20)      COLLATE NOCASE,
					StateTaxWithheld1        DECIMAL (13, 2),
					StateTaxWithheld2        DECIMAL (13, 2),
					IsVoid                   BIT             NOT NULL,
					IsCorrected              BIT             NOT NULL,
					TaxYear                  INT             NOT NULL,
					IsPrinted                BIT             NOT NULL,
					ClientId                 NCHAR (2)       NOT NULL COLLATE NOCASE,
					IsEFile                  BIT             NOT NULL,
					IsFinished               BIT             NOT NULL,
					CONSTRAINT FK_IrsFormData1099BRecipient FOREIGN KEY (RecipientId)
					REFERENCES Recipient (Id) ON DELETE NO ACTION
											  ON UPDATE NO ACTION);
				INSERT INTO IrsFormData1099b (Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, CUSIP,
					IsFATCA, IsSecondTaxIdNoted, FORM8949Code, FORM8949CodeDescription, PropertyDescription, DateAcquired,
					DateSold, AmtProceeds, AmtCost, AmtMarketDiscount, AmtWashSales, IsShortTerm, IsLongTerm,
					IsOrdinary, IsIrsReported, AmtFederalTax, IsNoncovered, IsGrossProceeds, IsNetProceeds, IsLossNotAllowed,
					AmtCurrentClosedContract, AmtPriorOpenContract, AmtCurrentOpenContract, AmtAggregateProfit, IsCollectibles,
					AmtBartering, State1, State2, StateIdNo1, StateIdNo2, StateTaxWithheld1, StateTaxWithheld2,
					IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
				SELECT Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, CUSIP, IsFATCA, IsSecondTaxIdNoted,
					FORM8949Code, FORM8949CodeDescription, PropertyDescription, DateAcquired, DateSold, AmtProceeds, AmtCost,
					AmtMarketDiscount, AmtWashSales, IsShortTerm, IsLongTerm, IsOrdinary, IsIrsReported, AmtFederalTax,
					IsNoncovered, IsGrossProceeds, IsNetProceeds, IsLossNotAllowed, AmtCurrentClosedContract, AmtPriorOpenContract,
					AmtCurrentOpenContract, AmtAggregateProfit, IsCollectibles, AmtBartering,
					State1, State2, StateIdNo1, StateIdNo2, StateTaxWithheld1, StateTaxWithheld2,
					IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished
				FROM sqlitestudio_temp_table;
				DROP TABLE sqlitestudio_temp_table;
				PRAGMA foreign_keys = 1;"
    End Function

    Public Shared Function Get1099BDataForAll(ByRef filingMethod As String) As String
        ' Stays empty unless filingMethod is "0" or "1", so the query then covers all forms.
        Dim finalVal As String = String.Empty

        ' There is no GROUP BY, so this is a single aggregate row. When nothing matches, it still
        ' returns one row with totalForms 0 and a NULL Id and sums. IfNull inside each SUM keeps a
        ' NULL box from turning the added total NULL. Example: proceeds 100.00 and bartering NULL
        ' on one form gives 100.00 + 0 = 100.00. WithNEC is a constant 0 so this query returns the
        ' same columns as the other summaries. The trailing space lets the filter be appended
        ' directly.
        Dim tempSql = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtProceeds, 0)) + 
                                            SUM(IfNull(frm.AmtBartering, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099B frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' The "0"/"1" mapping is the inverse of the IsEFile bit values. "0" selects IsEFile = 1.
        If (filingMethod = "0") Then
            ' The leading space keeps "and" apart from "@FilerId" even if the trailing space of
            ' tempSql were trimmed. A doubled space is harmless in SQL. With "0", only rows where
            ' IsEFile is 1 are counted and summed.
            finalVal = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            ' With "1", only rows where IsEFile is 0 are counted. Together with the branch above,
            ' each form row falls into exactly one of the two filtered results, so for the same
            ' filer their totalForms values add up to the unfiltered count.
            finalVal = " and frm.IsEFile = 0 "
        End If

        ' The filter starts with "and", so it relies on tempSql ending in a WHERE clause.
        Return tempSql & finalVal
    End Function

    ''' <summary>
    ''' Same shape and filingMethod rules as Get1099BDataForAll, for 1099-C forms.
    ''' </summary>
    Public Shared Function Get1099CDataForAll(ByRef filingMethod As String) As String
        ' As in the 1099-B query, this stays empty unless filingMethod is exactly "0" or "1". The
        ' query then spans every 1099-C form of the filer.
        Dim finalVal As String = String.Empty

        ' FederalIncomeTaxWithheld reads no column and sums 0 for each matched form. TotalAmount
        ' is AmtDebt alone.
        Dim tempSql = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtDebt, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099C frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' Only an exact match selects a filter. For example, " 0" or "00" falls through both
        ' branches and returns the unfiltered query.
        If (filingMethod = "0") Then
            ' "0" maps to IsEFile = 1, the same inverse mapping as in the other summaries. Callers
            ' can then use one filingMethod value for every form type.
            finalVal = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            ' "1" restricts the count and the AmtDebt total to rows with IsEFile = 0.
            finalVal = " and frm.IsEFile = 0 "
        End If

        ' With no filter, the text ends at "@FilerId ". Example: a filer with three 1099-C rows,
        ' two of them e-filed, gives totalForms 3 here, 2 with "0" and 1 with "1".
        Return tempSql & finalVal
    End Function

    ''' <summary>
    ''' Same shape and filingMethod rules as Get1099BDataForAll, for 1099-CAP forms.
    ''' </summary>
    Public Shared Function Get1099CapDataForAll(ByRef filingMethod As String) As String
        ' As in the other summaries, this stays empty for any filingMethod other than "0" or "1",
        ' so all 1099-CAP rows for the filer are counted.
        Dim finalVal As String = String.Empty

        ' FederalIncomeTaxWithheld sums a constant 0. TotalAmount is AmtAggregate alone.
        Dim tempSql = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtAggregate, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099CAP frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' The same two-value switch as the other summaries. The column name IsEFile must exist in
        ' IrsFormData1099CAP, or the filtered query fails when run, while the unfiltered one still
        ' runs.
        If (filingMethod = "0") Then
            ' "0" keeps only e-filed CAP rows, where IsEFile = 1.
            finalVal = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            ' "1" keeps only rows with IsEFile = 0.
            finalVal = " and frm.IsEFile = 0 "
        End If

        ' Example: two CAP rows with AmtAggregate 300.00 and NULL give TotalAmount 300.00,
        ' totalForms 2 and FederalIncomeTaxWithheld 0.
        Return tempSql & finalVal
    End Function

    ''' <summary>
    ''' Same copy, drop, recreate and copy-back sequence as CreateTable1099B, for
    ''' IrsFormData1099Div. The column lists in INSERT and SELECT must stay aligned.
    ''' </summary>
    Public Shared Function CreateTable1099DIV() As String
        Return "DROP TABLE IF EXISTS sqlitestudio_temp_table;
			PRAGMA foreign_keys = 0;
			CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormData1099Div;
			DROP TABLE IrsFormData1099Div;
			CREATE TABLE IrsFormData1099Div (
				Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
				RecipientId            INTEGER         NOT NULL,
				IrsForm1096Id          INTEGER,
				RecipientIrsFormDataId INTEGER,
				AccountNumber          NCHAR (20)      COLLATE NOCASE,
				IsFATCA                BIT             NOT NULL,
				IsSecondTaxIdNoted     BIT             NOT NULL,
				AmtTotalDividends      DECIMAL (13, 2),
				AmtQualifiedDividends  DECIMAL (13, 2),
				AmtTotalCapital        DECIMAL (13, 2),
				AmtSec1250Gain         DECIMAL (13, 2),
				AmtSec1202Gain         DECIMAL (13, 2),
				AmtCollectibles        DECIMAL (13, 2),
				AmtNonDividend         DECIMAL (13, 2),
				AmtFederalTax          DECIMAL (13, 2),
				AmtSection199A         DECIMAL (13, 2),
				AmtExpenses            DECIMAL (13, 2),
				AmtForeignTax          DECIMAL (13, 2),
				CountryPossession      NCHAR (16)      COLLATE NOCASE,
				AmtCashLiquidation     DECIMAL (13, 2),
				AmtNonCashLiquidation  DECIMAL (13, 2),
				AmtExemptInterest      DECIMAL (13, 2),
				AmtBondInterest        DECIMAL (13, 2),
				State1                 NCHAR (2)       COLLATE NOCASE,
				State2                 NCHAR (2)       COLLATE NOCASE,
				StateIDNo1             NCHAR (20)      COLLATE NOCASE,
				StateIDNo2             NCHAR (20)      COLLATE NOCASE,
				StateTaxWithheld1      DECIMAL (13, 2),
				StateTaxWithheld2      DECIMAL (13, 2),
				IsVoid                 BIT             NOT NULL,
				IsCorrected            BIT             NOT NULL,
				TaxYear                INT             NOT NULL,
				IsPrinted              BIT             NOT NULL,
				ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
				IsEFile                BIT             NOT NULL,
				IsFinished             BIT             NOT NULL,
				CONSTRAINT FK_IrsFormData1099divRecipient FOREIGN KEY (RecipientId)
				REFERENCES Recipient (Id) ON DELETE NO ACTION
										  ON UPDATE NO ACTION);
			INSERT INTO IrsFormData1099Div (Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, IsFATCA, IsSecondTaxIdNoted,
                AmtTotalDividends, AmtQualifiedDividends, AmtTotalCapital, AmtSec1250Gain, AmtSec1202Gain, AmtCollectibles, AmtNonDividend,
                AmtFederalTax, AmtSection199A, AmtExpenses, AmtForeignTax, CountryPossession, AmtCashLiquidation, AmtNonCashLiquidation,
                AmtExemptInterest, AmtBondInterest, State1, State2, StateIDNo1, StateIDNo2, StateTaxWithheld1, StateTaxWithheld2,
                IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
            SELECT Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, IsFATCA, IsSecondTaxIdNoted,
                    AmtTotalDividends, AmtQualifiedDividends, AmtTotalCapital, AmtSec1250Gain, AmtSec1202Gain, AmtCollectibles,
                    AmtNonDividend, AmtFederalTax, AmtSection199A, AmtExpenses, AmtForeignTax, CountryPossession,
                    AmtCashLiquidation, AmtNonCashLiquidation, AmtExemptInterest, AmtBondInterest,
                    State1, State2, StateIDNo1, StateIDNo2, StateTaxWithheld1, StateTaxWithheld2,
                    IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished
                FROM sqlitestudio_temp_table;
				DROP TABLE sqlitestudio_temp_table;
				PRAGMA foreign_keys = 1;"
    End Function

    ''' <summary>
    ''' Same shape and filingMethod rules as Get1099BDataForAll, for 1099-DIV forms.
    ''' </summary>
    Public Shared Function Get1099DivDataForAll(ByRef filingMethod As String) As String
        ' As in the other summaries, an empty finalVal means the DIV totals cover all forms of the
        ' filer, whatever their IsEFile value.
        Dim finalVal As String = String.Empty

        ' TotalAmount adds six separately summed boxes. Qualified dividends, section 199A,
        ' expenses, foreign tax and bond interest are not included. Example: one form with 50.00
        ' dividends, 20.00 capital and the rest NULL gives 70.00.
        Dim tempSql = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtTotalDividends, 0)) +
                                            SUM(IfNull(frm.AmtTotalCapital, 0)) +
                                            SUM(IfNull(frm.AmtNonDividend, 0)) +
                                            SUM(IfNull(frm.AmtNonCashLiquidation, 0)) +
                                            SUM(IfNull(frm.AmtCashLiquidation, 0)) +
                                            SUM(IfNull(frm.AmtExemptInterest, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099Div frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' Only the exact strings "0" and "1" add a filter. Every other value yields the unfiltered
        ' DIV summary.
        If (filingMethod = "0") Then
            ' "0" keeps rows with IsEFile = 1. AmtFederalTax and the six-box total are then summed
            ' over e-filed forms only.
            finalVal = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            ' "1" keeps rows with IsEFile = 0.
            finalVal = " and frm.IsEFile = 0 "
        End If

        ' Example: with "1" and no matching paper forms, the single aggregate row still comes
        ' back, with totalForms 0. IfNull only applies to rows that reach SUM, so the sums are
        ' NULL, not 0.
        Return tempSql & finalVal
    End Function

    ''' <summary>
    ''' Same copy, drop, recreate and copy-back sequence as CreateTable1099B, for IrsFormData1099G.
    ''' Here RecipientIrsFormDataId comes before IrsForm1096Id in both the table and the copy lists.
    ''' </summary>
    Public Shared Function CreateTable1099G() As String
        ' The INSERT and SELECT name their columns, so the physical column order of the new table
        ' does not affect the copy. Only the two lists must match each other position for
        ' position. Box2TaxYear is nullable while TaxYear is NOT NULL. If an old row has NULL in
        ' any NOT NULL column, the copy-back fails after the original table has been dropped. The
        ' blank line inside the string is only whitespace to SQLite.
        Return "DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 0;
				CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormData1099G;
				DROP TABLE IrsFormData1099G;
				CREATE TABLE IrsFormData1099G (
					Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
					RecipientId            INTEGER         NOT NULL,
					RecipientIrsFormDataId INT,
					IrsForm1096Id          INT,
					AccountNumber          NCHAR (20)      COLLATE NOCASE,
					AmtUnemployment        DECIMAL (13, 2),
					AmtStateRefunds        DECIMAL (13, 2),
					Box2TaxYear            INT,
					AmtFederalTax          DECIMAL (13, 2),
					AmtRTAA                DECIMAL (13, 2),
					AmtGrants              DECIMAL (13, 2),
					AmtAgriculture         DECIMAL (13, 2),
					IsTradeIncome          BIT             NOT NULL,
					AmtMarketGain          DECIMAL (13, 2),
					State1                 NCHAR (2)       COLLATE NOCASE,
					State2                 NCHAR (2)       COLLATE NOCASE,
					StateIDNo1             NCHAR (20)      COLLATE NOCASE,
					StateIDNo2             NCHAR (20)      COLLATE NOCASE,
					StateTaxWithheld1      DECIMAL (13, 2),
					StateTaxWithheld2      DECIMAL (13, 2),
					IsVoid                 BIT             NOT NULL,
					IsCorrected            BIT             NOT NULL,
					TaxYear                INT             NOT NULL,
					IsPrinted              BIT             NOT NULL,
					ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
					IsEFile                BIT             NOT NULL,
					IsFinished             BIT             NOT NULL,
					CONSTRAINT FK_IrsFormData1099gRecipient FOREIGN KEY (RecipientId)
					REFERENCES Recipient (Id) ON DELETE NO ACTION
											  ON UPDATE NO ACTION);
				INSERT INTO IrsFormData1099G (Id, RecipientId, RecipientIrsFormDataId, IrsForm1096Id, AccountNumber,
                                 AmtUnemployment, AmtStateRefunds, Box2TaxYear, AmtFederalTax, AmtRTAA, AmtGrants,
                                 AmtAgriculture, IsTradeIncome, AmtMarketGain, State1, State2, StateIDNo1, StateIDNo2,
                                 StateTaxWithheld1, StateTaxWithheld2, IsVoid, IsCorrected, TaxYear, IsPrinted,
                                 ClientId, IsEFile, IsFinished)
                SELECT Id, RecipientId, RecipientIrsFormDataId, IrsForm1096Id, AccountNumber, AmtUnemployment, AmtStateRefunds,
                    Box2TaxYear, AmtFederalTax, AmtRTAA, AmtGrants, AmtAgriculture, IsTradeIncome, AmtMarketGain,
                    State1, State2, StateIDNo1, StateIDNo2, StateTaxWithheld1, StateTaxWithheld2,
                    IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished
                FROM sqlitestudio_temp_table;

				DROP TABLE sqlitestudio_temp_table;
				PRAGMA foreign_keys = 1;"
    End Function

    ''' <summary>
    ''' Same shape and filingMethod rules as Get1099BDataForAll, for 1099-G forms.
    ''' </summary>
    Public Shared Function Get1099GDataForAll(ByRef filingMethod As String) As String
        ' As in the 1099-B query, this stays empty unless filingMethod is exactly "0" or "1".
        Dim finalVal As String = String.Empty

        ' Withheld tax comes from AmtFederalTax. TotalAmount adds the separately summed payment boxes.
        Dim tempSql = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtUnemployment, 0)) +
                                            SUM(IfNull(frm.AmtStateRefunds, 0)) +
                                            SUM(IfNull(frm.AmtRTAA, 0)) +
                                            SUM(IfNull(frm.AmtGrants, 0)) +
                                            SUM(IfNull(frm.AmtAgriculture, 0)) +
                                            SUM(IfNull(frm.AmtMarketGain, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099G frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' The same exact-match switch as the other summaries. Changing which string maps to which
        ' IsEFile value here would make 1099-G totals disagree with the other form types for the
        ' same filingMethod.
        If (filingMethod = "0") Then
            ' "0" keeps e-filed 1099-G rows, where IsEFile = 1.
            finalVal = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            ' "1" keeps rows with IsEFile = 0.
            finalVal = " and frm.IsEFile = 0 "
        End If

        ' Example: one form with AmtUnemployment 1000.00, AmtStateRefunds 50.00, AmtFederalTax
        ' 100.00 and the rest NULL gives TotalAmount 1050.00 and FederalIncomeTaxWithheld 100.00.
        Return tempSql & finalVal
    End Function

    ''' <summary>
    ''' Same copy, drop, recreate and copy-back sequence as CreateTable1099B, for
    ''' IrsFormData1099Int. Of the shown scripts, only this one recreates an index on RecipientId.
    ''' Dropping the old table removes its indexes, so the CREATE INDEX has to come after the
    ''' copy-back.
    ''' </summary>
    Public Shared Function CreateTable1099INT() As String
        ' The order is the same as in the other rebuilds: temp copy, drop, create, copy back, drop
        ' temp. State1 and State2 are NCHAR (10) here, against NCHAR (2) in the other scripts.
        ' SQLite does not enforce declared lengths, so values of any length are copied without
        ' truncation. Because Id is an INTEGER PRIMARY KEY with AUTOINCREMENT and is inserted
        ' explicitly, new rows added after the rebuild get keys above the highest copied Id.
        Return "DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 0;
				CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormData1099Int;
				DROP TABLE IrsFormData1099Int;
				CREATE TABLE IrsFormData1099Int (
					Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
					RecipientId            INTEGER         NOT NULL,
					IrsForm1096Id          INT,
					RecipientIrsFormDataId INT,
					AccountNumber          NCHAR (20)      COLLATE NOCASE,
					IsFATCA                BIT             NOT NULL,
					IsSecondTaxIdNoted     BIT             NOT NULL,
					PayerRTN               NCHAR (20)      COLLATE NOCASE,
					InterestIncome         DECIMAL (13, 2),
					EarlyWithdrawal        DECIMAL (13, 2),
					USSavingsAndTreas      DECIMAL (13, 2),
					FederalIncome          DECIMAL (13, 2),
					Investment             DECIMAL (13, 2),
					ForeignTax             DECIMAL (13, 2),
					ForeignOrUSpossession  NCHAR (16)      COLLATE NOCASE,
					TaxExempt              DECIMAL (13, 2),
					SpecifiedPrivate       DECIMAL (13, 2),
					MarketDiscount         DECIMAL (13, 2),
					BondPremium            DECIMAL (13, 2),
					BondPremiumOnTreasury  DECIMAL (13, 2),
					BondPremiumOnTaxExempt DECIMAL (13, 2),
					TaxExemptAndCUSIPNo    NCHAR (20)      COLLATE NOCASE,
					State1                 NCHAR (10)      COLLATE NOCASE,
					State2                 NCHAR (10)      COLLATE NOCASE,
					StateIDNo1             NCHAR (20)      COLLATE NOCASE,
					StateIDNo2             NCHAR (20)      COLLATE NOCASE,
					StateTaxWithheld1      DECIMAL (13, 2),
					StateTaxWithheld2      DECIMAL (13, 2),
					IsVoid                 BIT             NOT NULL,
					IsCorrected            BIT             NOT NULL,
					TaxYear                INT             NOT NULL,
					IsPrinted              BIT             NOT NULL,
					ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
					IsEFile                BIT             NOT NULL,
					IsFinished             BIT             NOT NULL,
					CONSTRAINT FK_IrsFormData1099INTRecipient FOREIGN KEY (RecipientId)
					REFERENCES Recipient (Id) ON DELETE NO ACTION
											  ON UPDATE NO ACTION);
				INSERT INTO IrsFormData1099Int (Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber,
                    IsFATCA, IsSecondTaxIdNoted, PayerRTN, InterestIncome, EarlyWithdrawal, USSavingsAndTreas, FederalIncome,
                    Investment, ForeignTax, ForeignOrUSpossession, TaxExempt, SpecifiedPrivate, MarketDiscount, BondPremium,
                    BondPremiumOnTreasury, BondPremiumOnTaxExempt, TaxExemptAndCUSIPNo, State1, State2, StateIDNo1, StateIDNo2,
                    StateTaxWithheld1, StateTaxWithheld2, IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
                SELECT Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, IsFATCA, IsSecondTaxIdNoted, PayerRTN,
                    InterestIncome, EarlyWithdrawal, USSavingsAndTreas, FederalIncome, Investment, ForeignTax, ForeignOrUSpossession,
                    TaxExempt, SpecifiedPrivate, MarketDiscount, BondPremium, BondPremiumOnTreasury, BondPremiumOnTaxExempt,
                    TaxExemptAndCUSIPNo, State1, State2, StateIDNo1, StateIDNo2, StateTaxWithheld1, StateTaxWithheld2,
                    IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished FROM sqlitestudio_temp_table;
				DROP TABLE sqlitestudio_temp_table;
				CREATE INDEX IX_FK_IrsFormData1099INTRecipient ON IrsFormData1099Int (RecipientId);
				PRAGMA foreign_keys = 1;"
    End Function

    ''' <summary>
    ''' Same shape and filingMethod rules as Get1099BDataForAll, for 1099-INT forms.
    ''' </summary>
    Public Shared Function Get1099IntDataForAll(ByRef filingMethod As String) As String
        ' As in the other summaries, this stays empty for values other than "0" or "1", and the
        ' 1099-INT totals then cover all forms of the filer.
        Dim finalVal As String = String.Empty

        ' Withheld tax comes from FederalIncome. TotalAmount adds six boxes and leaves out
        ' EarlyWithdrawal, Investment, ForeignTax, SpecifiedPrivate and BondPremiumOnTreasury.
        Dim tempSql = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.FederalIncome, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.InterestIncome, 0)) +
                                            SUM(IfNull(frm.USSavingsAndTreas, 0)) +
                                            SUM(IfNull(frm.TaxExempt, 0)) +
                                            SUM(IfNull(frm.MarketDiscount, 0)) +
                                            SUM(IfNull(frm.BondPremium, 0)) +
                                            SUM(IfNull(frm.BondPremiumOnTaxExempt, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099Int frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' Only the exact strings "0" and "1" change the query. Anything else returns it without a
        ' filter.
        If (filingMethod = "0") Then
            ' "0" keeps rows with IsEFile = 1, so FederalIncome and the six interest boxes are
            ' summed over e-filed forms only.
            finalVal = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            ' "1" keeps rows with IsEFile = 0.
            finalVal = " and frm.IsEFile = 0 "
        End If

        ' Example: two forms, one with InterestIncome 40.00 and TaxExempt 10.00, the other with
        ' InterestIncome 25.00 and FederalIncome 5.00, give TotalAmount 75.00 and
        ' FederalIncomeTaxWithheld 5.00.
        Return tempSql & finalVal
    End Function

    ''' <summary>
    ''' Reads InsuredCity from every IrsFormData1099Ltc row. Executing it raises a SQLite error if
    ''' the table or that column does not exist.
    ''' </summary>
    Public Shared Function Check1099Ltctable() As String
        ' An empty table returns no rows and raises no error, so running this query tests only
        ' whether the table and column exist, not whether any data is there. The method itself
        ' only returns the text and does not touch the database.
        Return "Select InsuredCity from IrsFormData1099Ltc;"
    End Function
End Class
