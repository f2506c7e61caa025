Partial Public Class QueryBuilder

    Public Shared Function CreateTable1099R() As String
        ' Order matters: clear any leftover temp table, stop foreign key checks, copy the rows
        ' out, drop and recreate the table, copy the rows back, then restore the index and foreign
        ' key checks. The old table must have every column named in the final SELECT. Every NOT
        ' NULL column must also hold a value in each row. Otherwise the INSERT fails after the
        ' original is dropped, and the rows remain only in sqlitestudio_temp_table. Id is copied
        ' explicitly so each row keeps its key, and AUTOINCREMENT carries on above the largest
        ' copied Id. Dropping the table also drops its index, which is why
        ' IX_FK_IrsFormData1099RRecipient is created again after the copy.
        Return "DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 0;
				CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormData1099R;
				DROP TABLE IrsFormData1099R;
				CREATE TABLE IrsFormData1099R (
					Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
					RecipientId            INTEGER         NOT NULL,
					IrsForm1096Id          INT,
					RecipientIrsFormDataId INT,
					AccountNumber          NCHAR (20)      COLLATE NOCASE,
					IsFATCA                BIT             NOT NULL,
					PaymentDate            DATE            COLLATE NOCASE,
					AmtGrossDistribution   DECIMAL (13, 2),
					AmtTaxable             DECIMAL (13, 2),
					IsNotDetermined        BIT             NOT NULL,
					IsTotalDistribution    BIT             NOT NULL,
					AmtCapitalGain         DECIMAL (13, 2),
					AmtFederalTax          DECIMAL (13, 2),
					AmtInsurance           DECIMAL (13, 2),
					AmtSecurities          DECIMAL (13, 2),
					DistributionCode       NCHAR (2)       COLLATE NOCASE,
					IsIRASEPSIMPLE         BIT             NOT NULL,
					AmtOther               DECIMAL (13, 2),
					PercentOther           INT,
					YourPercentage         INT,
					AmtTotalContribution   DECIMAL (13, 2),
					AmtToIRR               DECIMAL (13, 2),
					FirstYearOfRoth        INT,
					StateTaxWithheld1      DECIMAL (13, 2),
					StateTaxWithheld2      DECIMAL (13, 2),
					State1                 NCHAR (2)       COLLATE NOCASE,
					State2                 NCHAR (2)       COLLATE NOCASE,
					StateIdNo1             NCHAR (20)      COLLATE NOCASE,
					StateIdNo2             NCHAR (20)      COLLATE NOCASE,
					StateDistribution1     DECIMAL (13, 2),
					StateDistribution2     DECIMAL (13, 2),
					LocalTaxWithheld1      DECIMAL (13, 2),
					LocalTaxWithheld2      DECIMAL (13, 2),
					Local1                 NCHAR (15)      COLLATE NOCASE,
					Local2                 NCHAR (15)      COLLATE NOCASE,
					LocalDistribution1     DECIMAL (13, 2),
					LocalDistribution2     DECIMAL (13, 2),
					IsVoid                 BIT             NOT NULL,
					IsCorrected            BIT             NOT NULL,
					TaxYear                INT             NOT NULL,
					IsPrinted              BIT             NOT NULL,
					ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
					IsEFile                BIT             NOT NULL,
					IsFinished             BIT             NOT NULL,
					CONSTRAINT FK_IrsFormData1099rRecipient FOREIGN KEY (RecipientId)
					REFERENCES Recipient (Id) ON DELETE NO ACTION
											  ON UPDATE NO ACTION);
				INSERT INTO IrsFormData1099R (Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, IsFATCA,
                    PaymentDate, AmtGrossDistribution, AmtTaxable, IsNotDetermined, IsTotalDistribution, AmtCapitalGain,
                    AmtFederalTax, AmtInsurance, AmtSecurities, DistributionCode, IsIRASEPSIMPLE, AmtOther, PercentOther,
                    YourPercentage, AmtTotalContribution, AmtToIRR, FirstYearOfRoth, StateTaxWithheld1, StateTaxWithheld2,
                    State1, State2, StateIdNo1, StateIdNo2, StateDistribution1, StateDistribution2, LocalTaxWithheld1,
                    LocalTaxWithheld2, Local1, Local2, LocalDistribution1, LocalDistribution2,
                    IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
                SELECT Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, IsFATCA, PaymentDate, AmtGrossDistribution,
                    AmtTaxable, IsNotDetermined, IsTotalDistribution, AmtCapitalGain, AmtFederalTax, AmtInsurance, AmtSecurities,
                    DistributionCode, IsIRASEPSIMPLE, AmtOther, PercentOther, YourPercentage, AmtTotalContribution, AmtToIRR,
                    FirstYearOfRoth, StateTaxWithheld1, StateTaxWithheld2, State1, State2, StateIdNo1, StateIdNo2,
                    StateDistribution1, StateDistribution2, LocalTaxWithheld1, LocalTaxWithheld2, Local1, Local2,
                    LocalDistribution1, LocalDistribution2, IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished
                FROM sqlitestudio_temp_table;
				DROP TABLE sqlitestudio_temp_table;
				CREATE INDEX IX_FK_IrsFormData1099RRecipient ON IrsFormData1099R (RecipientId);
				PRAGMA foreign_keys = 1;"
    End Function

    Public Shared Function Get1099RDataForAll(ByRef filingMethod As String) As String
        ' Empty unless filingMethod is one of the two codes, so by default the statement ends at
        ' the filer test.
        Dim whereClause As String = String.Empty
        ' An aggregate query without GROUP BY, so it always yields exactly one row. With no
        ' matching forms, totalForms is 0 while Id and both sums are NULL. AmtTaxable plays no
        ' part, because TotalAmount is the gross distribution alone.
        Dim this1099RSelectStatement As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099R frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        ' The filter is appended after the WHERE, which ends in a space, so it must stay the last
        ' clause of the statement.
        If filingMethod = "0" Then
            ' The code "0" maps to the flag value 1, so the code and the stored flag are opposite.
            whereClause = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            ' Two e-filed forms and one paper form give totalForms 1 here, and 2 with "0".
            whereClause = " and frm.IsEFile = 0 "
        End If
        ' Both operands are Strings, so + concatenates. An empty whereClause returns the statement
        ' unchanged.
        Return this1099RSelectStatement + whereClause
    End Function

    ''' <summary>
    ''' Same shape and filingMethod rules as Get1099RDataForAll. Federal tax withheld is a constant
    ''' 0 per form, so the result is 0 whenever at least one form matches.
    ''' </summary>
    Public Shared Function Get1099SDataForAll(ByRef filingMethod As String) As String
        Dim whereClause As String = String.Empty
        ' TotalAmount comes from AmtGrossProceeds alone. Two forms with 250000.00 and NULL give
        ' 250000.00 and totalForms 2.
        Dim this1099SSelectStatement As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtGrossProceeds, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099S frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            whereClause = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            whereClause = " and frm.IsEFile = 0 "
        End If
        ' The result still holds the @FilerId placeholder for the caller to bind.
        Return this1099SSelectStatement + whereClause
    End Function

    ''' <summary>
    ''' Same shape and filingMethod rules as Get1099RDataForAll. TotalAmount comes from
    ''' AmtGrossDistribution of IrsFormData1099SA, and tax withheld is reported as 0.
    ''' </summary>
    Public Shared Function Get1099SaDataForAll(ByRef filingMethod As String) As String
        Dim whereClause As String = String.Empty
        ' COUNT(1) counts joined rows. A form whose AmtGrossDistribution is NULL therefore adds 1
        ' to totalForms and 0 to TotalAmount.
        Dim select1099SASelectStatement As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099SA frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            whereClause = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            whereClause = " and frm.IsEFile = 0 "
        End If
        Return select1099SASelectStatement + whereClause
    End Function

    ''' <summary>
    ''' TotalAmount adds the two column totals. For example, exercise prices summing to 10.00 plus
    ''' fair market values summing to 15.00 give 25.00. With no matching forms both sums are NULL,
    ''' and so is their total.
    ''' </summary>
    Public Shared Function Get3921DataForAll(ByRef filingMethod As String) As String
        Dim whereClause As String = String.Empty
        ' Both joins are INNER, so each SUM sees only forms of this filer's recipients. A
        ' recipient with no 3921 form adds nothing, and a filer with no recipients gets totalForms
        ' 0.
        Dim select3921SelectStatement As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtExercisePrice, 0)) +
                                            SUM(IfNull(frm.AmtFairMarket, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData3921 frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            whereClause = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            whereClause = " and frm.IsEFile = 0 "
        End If
        ' When a filter is chosen, it is the last clause of the statement.
        Return select3921SelectStatement + whereClause
    End Function

    ''' <summary>
    ''' TotalAmount adds three column totals, grant value plus exercise value plus exercise price. A
    ''' form with 5.00, 7.00 and 3.00 contributes 15.00.
    ''' </summary>
    Public Shared Function Get3922DataForAll(ByRef filingMethod As String) As String
        Dim whereClause As String = String.Empty
        ' The three sums are taken across all forms first and then added. Two forms of 5.00, 7.00,
        ' 3.00 and 1.00, NULL, 2.00 give 6.00 + 7.00 + 5.00 = 18.00.
        Dim select3922SelectStatement As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtFMVGrant, 0)) +
                                            SUM(IfNull(frm.AmtFMVExercise, 0)) +
                                            SUM(IfNull(frm.AmtExercisePrice, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData3922 frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            whereClause = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            whereClause = " and frm.IsEFile = 0 "
        End If
        Return select3922SelectStatement + whereClause
    End Function

    ''' <summary>
    ''' TotalAmount is the sum of eleven separate column totals. Each amount is treated as 0 when
    ''' NULL, so one missing field does not blank the total.
    ''' </summary>
    Public Shared Function Get5498DataForAll(ByRef filingMethod As String) As String
        Dim whereClause As String = String.Empty
        ' All eleven columns are referenced whatever filingMethod is passed. If any of them is
        ' absent from IrsFormData5498, preparing the statement fails.
        Dim select5498SelectStatement As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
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
                                            SUM(IfNull(frm.AmtRepayments, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData5498 frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            whereClause = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            whereClause = " and frm.IsEFile = 0 "
        End If
        ' With "0" or "1", only forms of that filing method reach the eleven sums and totalForms.
        Return select5498SelectStatement + whereClause
    End Function

    ''' <summary>
    ''' TotalAmount adds the AmtESA total and the AmtRollover total. Tax withheld is reported as 0.
    ''' </summary>
    Public Shared Function Get5498EsaDataForAll(ByRef filingMethod As String) As String
        Dim whereClause As String = String.Empty
        ' Two forms with AmtESA 2000.00 and 1000.00, and a rollover of 500.00 on the first, give
        ' TotalAmount 3500.00 and totalForms 2.
        Dim select5498ESASelectStatement As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtESA, 0)) +
                                            SUM(IfNull(frm.AmtRollover, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData5498ESA frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            whereClause = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            whereClause = " and frm.IsEFile = 0 "
        End If
        Return select5498ESASelectStatement + whereClause
    End Function

    ''' <summary>
    ''' Same shape and filingMethod rules as Get1099RDataForAll. TotalAmount is
    ''' AmtTotalContributions alone.
    ''' </summary>
    Public Shared Function Get5498SaDataForAll(ByRef filingMethod As String) As String
        Dim whereClause As String = String.Empty
        ' The column read is AmtTotalContributions, plural, while IrsFormData1099R uses
        ' AmtTotalContribution. Each name must match its own table exactly.
        Dim select5498SASelectStatement As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtTotalContributions, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData5498SA frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            whereClause = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            whereClause = " and frm.IsEFile = 0 "
        End If
        ' Returned unexecuted, so the caller still binds @FilerId and runs the query.
        Return select5498SASelectStatement + whereClause
    End Function

    ''' <summary>
    ''' Rebuilds IrsFormDataW2g in the same way as CreateTable1099R, keeping Ids and rows. The
    ''' INSERT names its columns, so the order of RecipientIrsFormDataId and IrsForm1096Id may
    ''' differ from the old table. This script creates no index.
    ''' </summary>
    Public Shared Function CreateTableW2G() As String
        ' Foreign key checks are off while the rows are copied back, and switching them on again
        ' does not re-check stored rows. A RecipientId without a Recipient row therefore survives
        ' the rebuild. SQLite does not enforce NCHAR (20) limits on fields such as WagerType, so
        ' longer values are kept as they are.
        Return "DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 0;
				CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormDataW2g;
				DROP TABLE IrsFormDataW2g;
				CREATE TABLE IrsFormDataW2g (
					Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
					RecipientId            INTEGER         NOT NULL,
					RecipientIrsFormDataId INT,
					IrsForm1096Id          INT,
					AmtReportWinnings      DECIMAL (13, 2),
					DateWon                DATE            COLLATE NOCASE,
					WagerType              NCHAR (20)      COLLATE NOCASE,
					AmtFederalTax          DECIMAL (13, 2),
					TransactionName        NCHAR (20)      COLLATE NOCASE,
					RaceName               NCHAR (20)      COLLATE NOCASE,
					AmtWagerWinnings       DECIMAL (13, 2),
					CashierNumber          NCHAR (20)      COLLATE NOCASE,
					WindowNumber           NCHAR (20)      COLLATE NOCASE,
					FirstId                NCHAR (20)      COLLATE NOCASE,
					SecondId               NCHAR (20)      COLLATE NOCASE,
					StateName              NCHAR (2)       COLLATE NOCASE,
					StateId                NCHAR (20)      COLLATE NOCASE,
					StateWinnings          DECIMAL (13, 2),
					StateTaxWithheld       DECIMAL (13, 2),
					LocalWinnings          DECIMAL (13, 2),
					LocalTaxWithheld       DECIMAL (13, 2),
					LocalName              NCHAR (20)      COLLATE NOCASE,
					IsVoid                 BIT             NOT NULL,
					IsCorrected            BIT             NOT NULL,
					TaxYear                INT             NOT NULL,
					IsPrinted              BIT             NOT NULL,
					ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
					IsEFile                BIT             NOT NULL,
					IsFinished             BIT             NOT NULL,
					CONSTRAINT FK_IrsFormDataW2gRecipient FOREIGN KEY (RecipientId)
					REFERENCES Recipient (Id) ON DELETE NO ACTION
											  ON UPDATE NO ACTION);
				INSERT INTO IrsFormDataW2g (Id, RecipientId, RecipientIrsFormDataId, IrsForm1096Id, AmtReportWinnings, DateWon,
                    WagerType, AmtFederalTax, TransactionName, RaceName, AmtWagerWinnings, CashierNumber, WindowNumber, FirstId,
                    SecondId, StateName, StateId, StateWinnings, StateTaxWithheld, LocalWinnings, LocalTaxWithheld, LocalName,
                    IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
                SELECT Id, RecipientId, RecipientIrsFormDataId, IrsForm1096Id, AmtReportWinnings, DateWon, WagerType, AmtFederalTax,
                    TransactionName, RaceName, AmtWagerWinnings, CashierNumber, WindowNumber, FirstId, SecondId, StateName, StateId,
                    StateWinnings, StateTaxWithheld, LocalWinnings, LocalTaxWithheld, LocalName, IsVoid, IsCorrected, TaxYear,
                    IsPrinted, ClientId, IsEFile, IsFinished FROM sqlitestudio_temp_table;
				DROP TABLE sqlitestudio_temp_table;
				PRAGMA foreign_keys = 1;"
    End Function

    ''' <summary>
    ''' SQLite matches table names without regard to case, so IrsFormDataW2G in this query resolves
    ''' to the IrsFormDataW2g table. TotalAmount comes from AmtReportWinnings, and the same
    ''' filingMethod rules as Get1099RDataForAll apply.
    ''' </summary>
    Public Shared Function GetW2gDataForAll(ByRef filingMethod As String) As String
        Dim whereClause As String = String.Empty
        ' Withholding comes from AmtFederalTax. AmtWagerWinnings and the state and local amounts
        ' are not summed. For example, winnings of 1200.00 and 600.00 with federal tax of 288.00
        ' and NULL give TotalAmount 1800.00 and FederalIncomeTaxWithheld 288.00.
        Dim selectW2GSelectStatement As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtReportWinnings, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormDataW2G frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        ' "0" selects IsEFile 1 and "1" selects IsEFile 0. Any other value leaves whereClause
        ' empty.
        If filingMethod = "0" Then
            whereClause = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            whereClause = " and frm.IsEFile = 0 "
        End If
        ' The returned text holds no filer value itself, so the caller must bind @FilerId before
        ' running it.
        Return selectW2GSelectStatement + whereClause
    End Function

End Class
