Partial Public Class QueryBuilder

	''' <summary>
	''' Builds, but does not run, a script that rebuilds IrsFormData1099Ltc in place. The rows are
	''' copied to sqlitestudio_temp_table, the table is dropped and created again from the
	''' definition below, and the rows are copied back with their Id values, so AUTOINCREMENT
	''' carries on above the largest copied Id. The string holds several statements separated by
	''' semicolons, so the caller has to run it with a call that executes every statement, not only
	''' the first.
	''' </summary>
	Public Shared Function CreateTable1099Ltc() As String
		Return "DROP TABLE IF EXISTS sqlitestudio_temp_table;
                PRAGMA foreign_keys = 0;
                CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormData1099Ltc;
                DROP TABLE IrsFormData1099Ltc;
                CREATE TABLE IrsFormData1099Ltc (
                    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
                    RecipientId            INTEGER         NOT NULL,
                    RecipientIrsFormDataId INT,
                    IrsForm1096Id          INT,
                    AccountNumber          NCHAR (20)      COLLATE NOCASE,
                    IsQualifiedContract    BIT             NOT NULL,
                    AmtGrossBenefits       DECIMAL (13, 2),
                    AmtDeathBenefits       DECIMAL (13, 2),
                    IsPerDiem              BIT             NOT NULL,
                    IsReimbursed           BIT             NOT NULL,
                    InsuredTaxId           NCHAR (11)      COLLATE NOCASE,
                    InsuredName1           NCHAR (39)      COLLATE NOCASE,
                    InsuredName2           NCHAR (39)      COLLATE NOCASE,
                    InsuredAddress1        NCHAR (39)      COLLATE NOCASE,
                    InsuredCity            NCHAR (39)      COLLATE NOCASE,
                    InsuredState           NCHAR (2)       COLLATE NOCASE,
                    InsuredZip             NCHAR (10)      COLLATE NOCASE,
                    IsChronically          BIT             NOT NULL,
                    IsTerminally           BIT             NOT NULL,
                    DateCertified          DATE            COLLATE NOCASE,
                    IsVoid                 BIT             NOT NULL,
                    IsCorrected            BIT             NOT NULL,
                    TaxYear                INT             NOT NULL,
                    IsPrinted              BIT             NOT NULL,
                    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
                    IsEFile                BIT             NOT NULL,
                    IsFinished             BIT             NOT NULL,
                    CONSTRAINT FK_IrsFormData1099LtcRecipient FOREIGN KEY (RecipientId)
                    REFERENCES Recipient (Id) ON DELETE NO ACTION
                                              ON UPDATE NO ACTION);

            INSERT INTO IrsFormData1099Ltc (Id, RecipientId, RecipientIrsFormDataId, IrsForm1096Id, AccountNumber,
                                   IsQualifiedContract, AmtGrossBenefits, AmtDeathBenefits, IsPerDiem, IsReimbursed,
                                   InsuredTaxId, InsuredName1, InsuredName2, InsuredAddress1, InsuredCity,
                                   IsChronically, IsTerminally, DateCertified, IsVoid, IsCorrected, TaxYear,
                                   IsPrinted, ClientId, IsEFile, IsFinished)
                             SELECT Id, RecipientId, RecipientIrsFormDataId, IrsForm1096Id, AccountNumber,
                                      IsQualifiedContract, AmtGrossBenefits, AmtDeathBenefits, IsPerDiem, IsReimbursed,
                                      InsuredTaxId, InsuredName1, InsuredName2, InsuredAddress1, InsuredAddress2,
                                      IsChronically, IsTerminally, DateCertified, IsVoid, IsCorrected, TaxYear,
                                      IsPrinted, ClientId, IsEFile, IsFinished FROM sqlitestudio_temp_table;
                                      PRAGMA foreign_keys = 1;"
	End Function

	''' <summary>
	''' The view is dropped and recreated so the column list is replaced in full. DROP VIEW has
	''' no IF EXISTS here, so the statement fails when the view is absent.
	''' </summary>
	Public Shared Function CreateView1099Ltc() As String
		' Every join is INNER, so a recipient whose country code has no row in lkupCountry is
		' left out of the view. Only finished forms appear. Joining with || yields NULL when
		' either part is NULL. Otherwise a zip reads as country code, a comma, two spaces and
		' the postal code, for example "US,  12345".
		Return "DROP VIEW viewForm1099LtcPerRecipientPerFiler;
                CREATE VIEW viewForm1099LtcPerRecipientPerFiler AS
                SELECT Filer.Id AS COMPFEDID,
                       FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,        
                       FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
                       FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
                       FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
                       FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
                       FilerEntity.Phone, Recipient.Id AS PERSID,
                       RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
                       RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
                       RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
                       RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
                       RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
                       RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
                       L99.IsFinished AS FINISHED, L99.ClientId AS ID_CLIENT, L99.AccountNumber AS ACCT_NO,
                       L99.IsQualifiedContract, L99.AmtGrossBenefits AS GrossBenefits, L99.AmtDeathBenefits AS DeathBenefits,
                       L99.IsPerDiem, L99.IsReimbursed, L99.InsuredTaxId, L99.InsuredName1, L99.InsuredName2,
                       L99.InsuredAddress1, L99.InsuredCity, L99.InsuredState, L99.InsuredZip,
                       L99.IsChronically, L99.IsTerminally, ifnull(L99.DateCertified, '') AS DateCertified,
                       L99.IsVoid, L99.IsCorrected
                  FROM BusinessEntity AS RecipientEntity
                       INNER JOIN
                       Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId
                       INNER JOIN
                       Filer ON Recipient.FilerId = Filer.Id
                       INNER JOIN
                       BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
                       INNER JOIN
                       lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code
                       INNER JOIN
                       IrsFormData1099Ltc AS L99 ON Recipient.Id = L99.RecipientId
                 WHERE (L99.IsFinished = 1) 
                 ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
	End Function

	Public Shared Function Get1099LtcDataForAll(ByRef filingMethod As String) As String
		' Holds the optional IsEFile condition. Unless a code below matches, the filer test stays
		' the query's only condition.
		Dim addExtraWhere As String = String.Empty
		' This form has no withholding column in this query, so FederalIncomeTaxWithheld is
		' always 0. The five columns keep the same names and order as the other summaries.
		' Each amount is summed separately before adding. For example, gross 100.00 and NULL
		' plus death NULL and 50.00 gives 100.00 + 50.00 = 150.00. IrsFormData1099LTC matches
		' IrsFormData1099Ltc because SQLite table names ignore case.
		Dim selectQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtGrossBenefits, 0)) +
                                            SUM(IfNull(frm.AmtDeathBenefits, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099LTC frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

		' "0" keeps only e-filed forms and "1" keeps only paper forms. Any other value,
		' including Nothing, keeps both. Only one of these fixed fragments is appended, never
		' filingMethod itself. The leading space keeps it apart from the placeholder.
		If filingMethod = "0" Then
			' The code and the stored flag are opposite here: "0" asks for IsEFile 1. For a filer
			' with two e-filed forms and one paper form, this gives totalForms 2.
			addExtraWhere = " and frm.IsEFile = 1 "
		ElseIf filingMethod = "1" Then
			' For the same filer with two e-filed forms and one paper form, "1" gives totalForms
			' 1, and TotalAmount comes from the paper form alone.
			addExtraWhere = " and frm.IsEFile = 0 "
		End If

		' The result still holds the @FilerId placeholder, so the caller must bind it before
		' running the query.
		Return selectQuery & addExtraWhere
	End Function

	''' <summary>
	''' This uses the same copy, drop, recreate and copy-back order as the other rebuilds.
	''' Dropping a table also drops its indexes, so both indexes are created again after the
	''' rows are back. The new definition declares no foreign key to Recipient, so RecipientId
	''' is not checked against it.
	''' </summary>
	Public Shared Function CreateTable1099MISC() As String
		' VARCHAR is used here where the other tables use NCHAR. In SQLite both get TEXT affinity,
		' and neither the lengths nor the DECIMAL (13, 2) precision is enforced, so a 25-character
		' account number or an amount such as 1.005 is stored as given. The temp table is dropped
		' once the rows are back. After a full run, the rebuilt table therefore holds the only
		' copy of the rows.
		Return "DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 0;
				CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormData1099Misc;
				DROP TABLE IrsFormData1099Misc;
				CREATE TABLE IrsFormData1099Misc (
					Id                             INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
					RecipientId                    INTEGER         NOT NULL,
					IrsForm1096Id                  INTEGER,
					RecipientIrsFormDataId         INT,
					AccountNumber                  VARCHAR (20)    COLLATE NOCASE,
					IsFATCA                        BIT             NOT NULL,
					IsSecondTaxIdNoted             BIT             NOT NULL,
					AmtRent                        DECIMAL (13, 2),
					AmtRoyalties                   DECIMAL (13, 2),
					AmtOtherIncome                 DECIMAL (13, 2),
					AmtFederalIncomeTaxWithheld    DECIMAL (13, 2),
					AmtFishingBoatProceeds         DECIMAL (13, 2),
					AmtMedicalPayments             DECIMAL (13, 2),
					AmtNonEeCompensation           DECIMAL (13, 2),
					AmtSubstitutePayInLieuDivOrInt DECIMAL (13, 2),
					IsSoldResaleProducts5000Plus   BIT             NOT NULL,
					AmtCropInsuranceProceeds       DECIMAL (13, 2),
					AmtExcessGoldParachutePmt      DECIMAL (13, 2),
					AmtGrossProceedsPaidAttorney   DECIMAL (13, 2),
					AmtSection409ADeferrals        DECIMAL (13, 2),
					AmtSection409AIncome           DECIMAL (13, 2),
					AmtTaxWithheldState01          DECIMAL (13, 2),
					AmtTaxWithheldState02          DECIMAL (13, 2),
					StateCode01                    VARCHAR (2)     COLLATE NOCASE,
					StateCode02                    VARCHAR (2)     COLLATE NOCASE,
					PayerStateCode01               VARCHAR (20)    COLLATE NOCASE,
					PayerStateCode02               VARCHAR (20)    COLLATE NOCASE,
					AmtIncomeState01               DECIMAL (13, 2),
					AmtIncomeState02               DECIMAL (13, 2),
					IsVoid                         BIT             NOT NULL,
					IsCorrected                    BIT             NOT NULL,
					TaxYear                        INT             NOT NULL,
					IsPrinted                      BIT             NOT NULL,
					ClientId                       VARCHAR (2)     NOT NULL COLLATE NOCASE,
					IsEFile                        BIT             NOT NULL,
					IsFinished                     BIT             NOT NULL);

				INSERT INTO IrsFormData1099Misc (Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber,
                    IsFATCA, IsSecondTaxIdNoted, AmtRent, AmtRoyalties, AmtOtherIncome, AmtFederalIncomeTaxWithheld,
                    AmtFishingBoatProceeds, AmtMedicalPayments, AmtNonEeCompensation, AmtSubstitutePayInLieuDivOrInt,
                    IsSoldResaleProducts5000Plus, AmtCropInsuranceProceeds, AmtExcessGoldParachutePmt,
                    AmtGrossProceedsPaidAttorney, AmtSection409ADeferrals, AmtSection409AIncome, AmtTaxWithheldState01,
                    AmtTaxWithheldState02, StateCode01, StateCode02, PayerStateCode01, PayerStateCode02, AmtIncomeState01,
                    AmtIncomeState02, IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
                SELECT Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, IsFATCA, IsSecondTaxIdNoted, AmtRent, AmtRoyalties,
                    AmtOtherIncome, AmtFederalIncomeTaxWithheld, AmtFishingBoatProceeds, AmtMedicalPayments, AmtNonEeCompensation,
                    AmtSubstitutePayInLieuDivOrInt, IsSoldResaleProducts5000Plus, AmtCropInsuranceProceeds, AmtExcessGoldParachutePmt,
                    AmtGrossProceedsPaidAttorney, AmtSection409ADeferrals, AmtSection409AIncome, AmtTaxWithheldState01, AmtTaxWithheldState02,
                    StateCode01, StateCode02, PayerStateCode01, PayerStateCode02, AmtIncomeState01, AmtIncomeState02,
                    IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished FROM sqlitestudio_temp_table;
				DROP TABLE sqlitestudio_temp_table;
				CREATE INDEX IX_FK_IrsForm1099Misc_FilerRecipient ON IrsFormData1099Misc (RecipientId);
				CREATE INDEX IX_FK_IrsForm1099Misc_IrsForm1096 ON IrsFormData1099Misc (IrsForm1096Id);
				PRAGMA foreign_keys = 1;"
	End Function

	Public Shared Function Get1099MiscDataForAll(ByRef filingMethod As String) As String
		' Starts empty, so by default the sums cover every form of the filer whatever its filing
		' method.
		Dim addExtraWhere As String = String.Empty
		' SQLite column names ignore case, so AmtNONEeCompensatiON reads AmtNonEeCompensation.
		' TotalAmount leaves out withholding, the state amounts and the 409A amounts. WithNEC
		' is 1 when the summed nonemployee compensation is not 0. Amounts of 100.00 and
		' -100.00 sum to 0, so they give WithNEC 0.
		Dim selectQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                                SUM(IfNull(frm.AmtFederalIncomeTaxWithheld, 0)) AS FederalIncomeTaxWithheld,
                                                SUM(IfNull(frm.AmtRent, 0)) + 
                                                SUM(IfNull(frm.AmtRoyalties, 0)) + 
                                                SUM(IfNull(frm.AmtOtherIncome, 0)) + 
                                                SUM(IfNull(frm.AmtFishingBoatProceeds, 0)) + 
                                                SUM(IfNull(frm.AmtMedicalPayments, 0)) + 
                                                SUM(IfNull(frm.AmtNONEeCompensatiON, 0)) + 
                                                SUM(IfNull(frm.AmtSubstitutePayInLieuDivOrInt, 0)) + 
                                                SUM(IfNull(frm.AmtCropInsuranceProceeds, 0)) + 
                                                SUM(IfNull(frm.AmtExcessGoldParachutePmt, 0)) + 
                                                SUM(IfNull(frm.AmtGrossProceedsPaidAttorney, 0)) AS TotalAmount,
                                                CASE IfNull(SUM(IfNull(frm.AmtNONEeCompensatiON, 0)), 0)
                                                    WHEN 0 THEN
                                                    0
                                                    ELSE
                                                    1
                                                    END AS WithNEC
                                                FROM Filer f 
                                                INNER JOIN Recipient r ON f.Id = r.FilerId 
                                                INNER JOIN IrsFormData1099Misc frm ON r.Id = frm.RecipientId
                                                WHERE f.Id = @FilerId "

		' "0" limits the sums to e-filed forms and "1" to paper forms. Any other value adds no
		' condition.
		If filingMethod = "0" Then
			addExtraWhere = " and frm.IsEFile = 1 "
		ElseIf filingMethod = "1" Then
			' "1" narrows both the sums and the WithNEC test to paper forms. A filer whose only
			' nonemployee compensation sits on e-filed forms then gets WithNEC 0.
			addExtraWhere = " and frm.IsEFile = 0 "
		End If

		' When no form matches, the query yields WithNEC 0. The inner SUM is NULL and the outer
		' IfNull turns it into 0. Without that IfNull, the CASE would reach ELSE 1, because NULL
		' matches no WHEN.
		Return selectQuery & addExtraWhere
	End Function

	''' <summary>
	''' This uses the same rebuild order as the other tables. The copy-back selects columns by
	''' name, so names such as AmtMaketDiscount and IsSecondTaxIdNoticed must match the existing
	''' table exactly.
	''' </summary>
	Public Shared Function CreateTable1099OID() As String
		Return "DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 0;
				CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormData1099Oid;
				DROP TABLE IrsFormData1099Oid;
				CREATE TABLE IrsFormData1099Oid (
					Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
					RecipientId            INTEGER         NOT NULL,
					RecipientIrsFormDataId INT,
					IrsForm1096Id          INT,
					AccountNumber          NCHAR (20)      COLLATE NOCASE,
					IsFATCA                BIT             NOT NULL,
					IsSecondTaxIdNoticed   BIT             NOT NULL,
					AmtOriginalIssue       DECIMAL (13, 2),
					AmtPeriodicInterest    DECIMAL (13, 2),
					AmtPenalty             DECIMAL (13, 2),
					AmtFederalTax          DECIMAL (13, 2),
					AmtMaketDiscount       DECIMAL (13, 2),
					AmtAcquisition         DECIMAL (13, 2),
					Description1           NCHAR (39)      COLLATE NOCASE,
					Description2           NCHAR (39)      COLLATE NOCASE,
					AmtUsTreasury          DECIMAL (13, 2),
					AmtExpenses            DECIMAL (13, 2),
					AmtBondPremium         DECIMAL (13, 2),
					AmtExemptOID           DECIMAL (13, 2),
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
					CONSTRAINT FK_IrsFormData1099OidRecipient FOREIGN KEY (RecipientId)
					REFERENCES Recipient (Id) ON DELETE NO ACTION
											  ON UPDATE NO ACTION);
				INSERT INTO IrsFormData1099Oid (Id, RecipientId, RecipientIrsFormDataId, IrsForm1096Id, AccountNumber, IsFATCA, IsSecondTaxIdNoticed,
                    AmtOriginalIssue, AmtPeriodicInterest, AmtPenalty, AmtFederalTax, AmtMaketDiscount, AmtAcquisition, Description1, Description2,
                    AmtUsTreasury, AmtExpenses, AmtBondPremium, AmtExemptOID, State1, State2, StateIDNo1, StateIDNo2, StateTaxWithheld1, StateTaxWithheld2,
                    IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
                SELECT Id, RecipientId, RecipientIrsFormDataId, IrsForm1096Id, AccountNumber, IsFATCA, IsSecondTaxIdNoticed, AmtOriginalIssue,
                    AmtPeriodicInterest, AmtPenalty, AmtFederalTax, AmtMaketDiscount, AmtAcquisition, Description1, Description2, AmtUsTreasury,
                    AmtExpenses, AmtBondPremium, AmtExemptOID, State1, State2, StateIDNo1, StateIDNo2, StateTaxWithheld1, StateTaxWithheld2,
                    IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished FROM sqlitestudio_temp_table;
				DROP TABLE sqlitestudio_temp_table;
				PRAGMA foreign_keys = 1;"
	End Function

	Public Shared Function Get1099OidDataForAll(ByRef filingMethod As String) As String
		' Starts empty, so unless one of the two codes matches, the returned query filters only by
		' filer.
		Dim addExtraWhere As String = String.Empty
		' Withholding is always 0 for this form here. TotalAmount adds five amounts and leaves
		' out penalty, federal tax, expenses, bond premium, exempt OID and the state amounts.
		Dim selectQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtOriginalIssue, 0)) +
                                            SUM(IfNull(frm.AmtPeriodicInterest, 0)) +
                                            SUM(IfNull(frm.AmtMaketDiscount, 0)) +
                                            SUM(IfNull(frm.AmtAcquisition, 0)) +
                                            SUM(IfNull(frm.AmtUsTreasury, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099OID frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

		' "0" selects e-filed forms and "1" selects paper forms. Other values select both.
		If filingMethod = "0" Then
			' As in the other summaries, the code "0" maps to the flag value 1.
			addExtraWhere = " and frm.IsEFile = 1 "
		ElseIf filingMethod = "1" Then
			addExtraWhere = " and frm.IsEFile = 0 "
		End If

		' The fragment follows the filer test, so it narrows that test with and rather than
		' replacing it.
		Return selectQuery & addExtraWhere
	End Function

	Public Shared Function Get1099PatrDataForAll(ByRef filingMethod As String) As String
		' Empty by default, and only the two codes below replace it.
		Dim addExtraWhere As String = String.Empty
		' Withholding is always 0 here, and WithNEC is always 0. The table must exist with the
		' four amount columns named below.
		Dim selectQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtPatronage, 0)) +
                                            SUM(IfNull(frm.AmtNonPatronage, 0)) +
                                            SUM(IfNull(frm.AmtPerUnit, 0)) +
                                            SUM(IfNull(frm.AmtRedemption, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099PATR frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

		' "0" selects e-filed forms and "1" selects paper forms. Other values select both.
		If filingMethod = "0" Then
			' Keeps only e-filed forms. A filer with three forms, one of them e-filed, then gets
			' totalForms 1 and a TotalAmount from that form alone.
			addExtraWhere = " and frm.IsEFile = 1 "
		ElseIf filingMethod = "1" Then
			' Keeps only paper forms, the rows whose IsEFile is 0.
			addExtraWhere = " and frm.IsEFile = 0 "
		End If

		' Either fragment references IsEFile. The unfiltered query reads only the four amount
		' columns and RecipientId from this table.
		Return selectQuery & addExtraWhere
	End Function

	Public Shared Function Get1099QDataForAll(ByRef filingMethod As String) As String
		' Starts empty, so by default the query covers both filing methods.
		Dim addExtraWhere As String = String.Empty
		' Only the gross distribution counts toward TotalAmount. Withholding and WithNEC are
		' always 0.
		Dim selectQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099Q frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

		' "0" selects e-filed forms and "1" selects paper forms. Other values select both.
		If filingMethod = "0" Then
			addExtraWhere = " and frm.IsEFile = 1 "
		ElseIf filingMethod = "1" Then
			' If the filter removes every form of the filer, the single row still comes back, with
			' totalForms 0 and NULL sums.
			addExtraWhere = " and frm.IsEFile = 0 "
		End If

		' A form with a NULL amount still counts once, so totalForms can exceed the number of
		' forms that add to TotalAmount.
		Return selectQuery & addExtraWhere
	End Function

End Class
