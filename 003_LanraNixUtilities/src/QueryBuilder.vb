' Builds SQL text for a SQLite database: probes that select a column or table, migrations that
' rebuild the Preparer and StateCode tables, seed rows for FilingDeadlines, a cleanup of
' lkupCountry, a pass that copies state IDs into the form tables, and per-filer summary queries
' over several form tables. Every method only returns a string and runs nothing, so the caller
' executes it and binds any parameter such as @FilerId. Each probe selects exactly the column that
' a paired migration creates, so a caller can run the probe and apply the migration only when
' SQLite reports the column missing. The summary queries all return the same five columns, Id,
' totalForms, FederalIncomeTaxWithheld, TotalAmount and WithNEC, so their results can be read the
' same way whatever the form.
Partial Public Class QueryBuilder

    ''' <summary>
    ''' Selects the OptionToEfile column that CreateOptionToEfilePreparer adds; SQLite raises a "no
    ''' such column" error when Preparer predates that migration, and returns rows or an empty set
    ''' once it has run.
    ''' </summary>
    Public Shared Function isExistedOptionToEfile() As String
        Return "Select OptionToEfile from Preparer;"
    End Function

	''' <summary>
	''' Rebuilds Preparer in place. It copies every row into sqlitestudio_temp_table, drops and
	''' recreates Preparer with OptionToEfile as the last column, then copies the rows back. Id is
	''' copied explicitly, so existing ids and any references to them survive. The copy-back lists
	''' the old columns by name and supplies the constant 'NotNow' for OptionToEfile, so every
	''' existing preparer starts with that value. Running it a second time also succeeds, but it
	''' resets every row's OptionToEfile to 'NotNow'.
	''' </summary>
	Public Shared Function CreateOptionToEfilePreparer() As String
		' Foreign key enforcement is off between the first and last statements, so dropping and
		' recreating Preparer does not trip constraints or actions on tables that reference it;
		' the leading DROP clears a temp table left by an interrupted earlier run.
		Return "DROP TABLE IF EXISTS sqlitestudio_temp_table;
                PRAGMA foreign_keys = 0;
                CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM Preparer;
                DROP TABLE Preparer;
                CREATE TABLE Preparer (
                    Id                INTEGER       PRIMARY KEY AUTOINCREMENT NOT NULL,
                    PreparerEntityId  INT,
                    ProductKey        VARCHAR (14)  NOT NULL COLLATE NOCASE,
                    SoftwareTitle     VARCHAR (50)  COLLATE NOCASE,
                    ProductName       VARCHAR (4)   COLLATE NOCASE,
                    PreparerFirstName VARCHAR (50)  COLLATE NOCASE,
                    PreparerLastName  VARCHAR (50)  COLLATE NOCASE,
                    PreparerName2     VARCHAR (50)  COLLATE NOCASE,
                    PreparerAddress1  VARCHAR (50)  COLLATE NOCASE,
                    PreparerAddress2  VARCHAR (50)  COLLATE NOCASE,
                    PreparerCity      VARCHAR (50)  COLLATE NOCASE,
                    PreparerState     VARCHAR (2)   COLLATE NOCASE,
                    PreparerZipCode   VARCHAR (10)  COLLATE NOCASE,
                    PreparerPhone     VARCHAR (15)  COLLATE NOCASE,
                    PreparerPhoneExt  VARCHAR (10)  COLLATE NOCASE,
                    PreparerFax       VARCHAR (15)  COLLATE NOCASE,
                    PreparerEmail     VARCHAR (50)  COLLATE NOCASE,
                    UserId            VARCHAR (40)  COLLATE NOCASE,
                    PartnerWebsite    VARCHAR (200) COLLATE NOCASE,
                    IsAccountCreated  BIT,
                    hasTutorials      BIT,
                    IsEfileGuide      BIT,
                    IsTestPrint       BIT,
                    showEFileMessage  BIT,
                    isCorrectMessage  BIT,
                    IsEfilePromoted   BIT,
                    IsRegistered      BIT,
                    InstallGuid       VARCHAR (50)  COLLATE NOCASE,
                    IsUsed            BIT,
                    ErrorLink         VARCHAR (200) COLLATE NOCASE,
                    IsEfilePopUp      BIT,
                    OptionToEfile     VARCHAR (10)  COLLATE NOCASE);

            INSERT INTO Preparer (Id, PreparerEntityId, ProductKey, SoftwareTitle, ProductName,
                         PreparerFirstName, PreparerLastName, PreparerName2, PreparerAddress1, PreparerAddress2,
                         PreparerCity, PreparerState, PreparerZipCode, PreparerPhone, PreparerPhoneExt, PreparerFax, PreparerEmail,
                         UserId, PartnerWebsite, IsAccountCreated, hasTutorials, IsEfileGuide, IsTestPrint, showEFileMessage,
                         isCorrectMessage, IsEfilePromoted, IsRegistered, InstallGuid, IsUsed, ErrorLink, IsEfilePopUp, OptionToEfile)
            SELECT Id, PreparerEntityId, ProductKey, SoftwareTitle, ProductName, PreparerFirstName, PreparerLastName, PreparerName2,
                            PreparerAddress1, PreparerAddress2, PreparerCity, PreparerState, PreparerZipCode, PreparerPhone,
                            PreparerPhoneExt, PreparerFax, PreparerEmail, UserId, PartnerWebsite, IsAccountCreated, hasTutorials,
                            IsEfileGuide, IsTestPrint, showEFileMessage, isCorrectMessage, IsEfilePromoted, IsRegistered,
                            InstallGuid, IsUsed, ErrorLink, IsEfilePopUp, 'NotNow' FROM sqlitestudio_temp_table;
            DROP TABLE IF EXISTS sqlitestudio_temp_table;
            PRAGMA foreign_keys = 1;"
	End Function

	''' <summary>
	''' Reads every row of FilingDeadlines. An error means the table is absent, an empty result
	''' means it exists but has no rows yet, and any rows mean it has already been seeded, for
	''' example by FillUpDeadLines.
	''' </summary>
	Public Shared Function CheckDeadlineTable() As String
		Return "Select * from FilingDeadlines;"
	End Function

	''' <summary>
	''' Inserts 31 fixed rows, one statement per form type. Each deadline is stored as display text,
	''' with any trailing asterisks kept as part of the value, and SoftwareVersion is stored as the
	''' quoted text '13', '12' or '1'. The statements have no conflict clause and no existence
	''' check, so nothing in this text keeps a second run from adding a second copy of every row;
	''' callers check the table first, for example with CheckDeadlineTable.
	''' </summary>
	Public Shared Function FillUpDeadLines() As String
		Return "INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1094-B', 'N/A', 'February 28', 'April 1', '13');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1094-C', 'N/A', 'February 28', 'April 1', '13');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1095-B', 'March 4', 'February 28', 'April 1', '13');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1095-C', 'March 4', 'February 28', 'April 1', '13');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1096', 'N/A', 'February 28', 'April 1', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1098', 'January 31', 'February 28', 'April 1', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1098-E', 'January 31', 'February 28', 'April 1', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1098-T', 'January 31', 'February 28', 'April 1', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-A', 'January 31', 'February 28', 'April 1', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-B', 'January 31*', 'February 28', 'April 1', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-C', 'January 31', 'February 28', 'April 1', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-CAP', 'January 31', 'February 28', 'April 1', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-DIV', 'January 31', 'February 28', 'April 1', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-G', 'January 31', 'February 28', 'April 1', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-INT', 'January 31', 'February 28', 'April 1', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-LTC', 'January 31', 'February 28', 'April 1', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-MISC', 'January 31**', 'February 28', 'January 31*', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-OID', 'January 31', 'February 28', 'April 1', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-PATR', 'January 31', 'February 28', 'April 1', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-Q', 'January 31', 'February 28', 'April 1', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-R', 'January 31', 'February 28', 'April 1', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-S', 'January 31*', 'February 28', 'April 1', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-SA', 'January 31', 'February 28', 'April 1', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('3921', 'January 31', 'February 28', 'April 1', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('3922', 'January 31', 'February 28', 'April 1', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('5498', 'May 31***', 'May 31', 'May 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('5498-ESA', 'April 30', 'May 31', 'May 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('5498-SA', 'May 31***', 'May 31', 'May 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('W-2G', 'January 31', 'February 28', 'April 1', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('W-2', 'January 31', 'January 31', 'January 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('W-3', 'N/A', 'January 31', 'January 31', '12');"
	End Function

	''' <summary>
	''' Runs three statements in order. The first turns NULL IsDelete values into empty strings so
	''' those rows read as not deleted. The second removes only rows flagged '1'. The third renames
	''' one exact country name and matches nothing once it has run, so the whole batch can be
	''' repeated without further change.
	''' </summary>
	Public Shared Function UpdateCountryList() As String
		Return "UPDATE lkupCountry SET IsDelete = '' WHERE IsDelete is null;
                Delete From lkupCountry where IsDelete = '1';
                UPDATE lkupCountry SET Name = 'CHRISTMAS ISLAND' WHERE Name = 'CHRISTMAS ISLAND (INDIAN OCEAN)';"
	End Function

	''' <summary>
	''' Selects the Status column that CreateNewStateIdTable defines; the error raised when the
	''' column is missing tells the caller that StateCode still has its older shape and needs
	''' rebuilding.
	''' </summary>
	Public Shared Function CheckStateIdStatus() As String
		Return "Select Status from StateCode;"
	End Function

	''' <summary>
	''' Existing StateCode rows are discarded, not copied. StateCode must exist; a
	''' sqlitestudio_temp_table left behind by an earlier rebuild is dropped.
	''' </summary>
	Public Shared Function CreateNewStateIdTable() As String
		' The plain DROP TABLE fails if StateCode does not exist, and the statements after it then
		' never run. Foreign keys are off during the drop and create. The column named StateCode
		' inside the table is the one UpdateTaxTableWithStateId matches on, and its NOCASE
		' collation is what makes that match ignore case.
		Return "PRAGMA foreign_keys = 0;
				DROP TABLE StateCode;
				CREATE TABLE StateCode (
					Id        INTEGER    PRIMARY KEY AUTOINCREMENT NOT NULL,
					StateCode NCHAR (2)  COLLATE NOCASE,
					StateID   NCHAR (20) COLLATE NOCASE,
					FilerID   INT,
					Status   NCHAR (10) COLLATE NOCASE);
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 1;"
	End Function
	''' <summary>
	''' Fills each form's state ID columns from StateCode, matched on the form's filer (through
	''' Recipient) and state code, with two passes for tables that hold two states. The EXISTS guard leaves a row untouched when nothing
	''' matches; without it, the subquery would overwrite the column with NULL. StateCode.StateCode
	''' is the left operand and carries COLLATE NOCASE, so 'ca' matches 'CA'. If several StateCode
	''' rows match, the subquery takes whichever one SQLite returns first.
	''' </summary>
	Public Shared Function UpdateTaxTableWithStateId() As String
		' Covers nine form tables: 1099b, Div, G, INT, Misc, OID, R and W2 get two passes, one per
		' state slot, and W2g gets one. The column names differ by table: Misc writes
		' PayerStateCode01/02 from StateCode01/02, W2 writes StateId1/2 from StateCode1/2, and W2g
		' writes StateId from StateName. For example, a 1099-R row with RecipientId 7, whose
		' Recipient has FilerId 3 and whose State1 is 'ny', receives the StateId of the StateCode
		' row (3, 'NY'). A missing Recipient or a NULL state makes EXISTS false, so the row is
		' left alone.
		Return "UPDATE IrsFormData1099b SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099b.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099b.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099b.RecipientId) AND StateCode.StateCode = IrsFormData1099b.State1);
 
			  UPDATE IrsFormData1099b SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099b.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099b.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099b.RecipientId) AND StateCode.StateCode = IrsFormData1099b.State2);


			  UPDATE IrsFormData1099Div SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099Div.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099Div.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099Div.RecipientId) AND StateCode.StateCode = IrsFormData1099Div.State1);
 
			  UPDATE IrsFormData1099Div SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099Div.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099Div.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099Div.RecipientId) AND StateCode.StateCode = IrsFormData1099Div.State2);


			  UPDATE IrsFormData1099G SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099G.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099G.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099G.RecipientId) AND StateCode.StateCode = IrsFormData1099G.State1);
 
			  UPDATE IrsFormData1099G SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099G.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099G.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099G.RecipientId) AND StateCode.StateCode = IrsFormData1099G.State2);


			  UPDATE IrsFormData1099INT SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099INT.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099INT.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099INT.RecipientId) AND StateCode.StateCode = IrsFormData1099INT.State1);
 
			  UPDATE IrsFormData1099INT SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099INT.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099INT.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099INT.RecipientId) AND StateCode.StateCode = IrsFormData1099INT.State2);


			  UPDATE IrsFormData1099Misc SET PayerStateCode01 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099Misc.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099Misc.StateCode01)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099Misc.RecipientId) AND StateCode.StateCode = IrsFormData1099Misc.StateCode01);
 
			  UPDATE IrsFormData1099Misc SET PayerStateCode02 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099Misc.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099Misc.StateCode02)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099Misc.RecipientId) AND StateCode.StateCode = IrsFormData1099Misc.StateCode02);


			  UPDATE IrsFormData1099OID SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099OID.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099OID.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099OID.RecipientId) AND StateCode.StateCode = IrsFormData1099OID.State1);
 
			  UPDATE IrsFormData1099OID SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099OID.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099OID.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099OID.RecipientId) AND StateCode.StateCode = IrsFormData1099OID.State2);


			  UPDATE IrsFormData1099R SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099R.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099R.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099R.RecipientId) AND StateCode.StateCode = IrsFormData1099R.State1);
 
			  UPDATE IrsFormData1099R SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099R.RecipientId) 
				AND StateCode.StateCode = IrsFormData1099R.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormData1099R.RecipientId) AND StateCode.StateCode = IrsFormData1099R.State2);

			   
			  UPDATE IrsFormDataW2 SET StateId1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormDataW2.RecipientId) 
				AND StateCode.StateCode = IrsFormDataW2.StateCode1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormDataW2.RecipientId) AND StateCode.StateCode = IrsFormDataW2.StateCode1);
 
			  UPDATE IrsFormDataW2 SET StateId2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormDataW2.RecipientId) 
				AND StateCode.StateCode = IrsFormDataW2.StateCode2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormDataW2.RecipientId) AND StateCode.StateCode = IrsFormDataW2.StateCode2);


			  UPDATE IrsFormDataW2g SET StateId = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormDataW2g.RecipientId) 
				AND StateCode.StateCode = IrsFormDataW2g.StateName)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = (SELECT Recipient.FilerId FROM Recipient WHERE Recipient.Id = IrsFormDataW2g.RecipientId) AND StateCode.StateCode = IrsFormDataW2g.StateName);"
	End Function


	''' <summary>
	''' Only these seven formType values map to a table. Any other value leaves sTable empty and
	''' yields "select * FROM  WHERE RecipientId = 5", which SQLite rejects. recipientId is an
	''' Integer, so only a number is placed in the text. For example, 42 with "1099-G" gives "select
	''' * FROM IrsFormData1099G WHERE RecipientId = 42". Neither ByRef argument is changed.
	''' </summary>
	Public Shared Function GetFormTypeByRecipient(ByRef recipientId As Integer, ByRef formType As String) As String

		' All three strings start empty. Because sTable stays empty when formType matches no case,
		' the concatenation below still produces text rather than failing in VB.
		Dim sReturnQuery = String.Empty
		Dim sTable = String.Empty
		Dim sFormReturnQuery = String.Empty

		' Cases are exact strings such as "5498-Esa" and "W-2C"; this casing differs from the
		' '5498-ESA' stored by FillUpDeadLines, so whether such a value matches depends on the
		' project's Option Compare setting.
		Select Case formType
			Case "1099-Q" : sTable = "IrsFormData1099Q"
			Case "1099-G" : sTable = "IrsFormData1099G"
			Case "5498-Esa" : sTable = "IrsFormData5498Esa"
			Case "5498-Sa" : sTable = "IrsFormData5498Sa"
			Case "1095-B" : sTable = "IrsFormData1095B"
			Case "1095-C" : sTable = "IrsFormData1095C"
			Case "W-2C" : sTable = "IrsFormDataW2c"
		End Select

		' The & operator turns the Integer into plain digits, so -3 gives "RecipientId = -3". The
		' result has no trailing semicolon and no parameters to bind.
		sReturnQuery = "select * FROM " & sTable & " WHERE RecipientId = " & recipientId
        Return sReturnQuery
    End Function

    Public Shared Function Get1098DataForAll(ByRef filingMethod As String) As String
        Dim sqlMining As String = String.Empty
        Dim filingMethodClause As String = String.Empty
        Dim sQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtMortgageInterest, 0)) +
                                            SUM(IfNull(frm.AmtPointPaid, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1098 frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' "0" keeps only e-filed forms and "1" keeps only forms not e-filed. Any other value,
        ' including an empty string or Nothing, adds no clause, so every form of the filer is
        ' counted.
        If (filingMethod = "0") Then
            filingMethodClause = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            filingMethodClause = " and frm.IsEFile = 0 "
        End If
        ' The clause starts with " and" and can follow only the @FilerId condition, so the WHERE
        ' has to stay at the end of sQuery for the concatenation to remain valid SQL.
        Return sQuery & filingMethodClause
    End Function

    ''' <summary>
    ''' Same shape and filtering as Get1098DataForAll, but over IrsFormData1098E; TotalAmount is the
    ''' sum of AmtLoanInterest, with NULLs counted as 0, and it is NULL when the filer has no
    ''' matching forms.
    ''' </summary>
    Public Shared Function Get1098EDataForAll(ByRef filingMethod As String) As String
        Dim sqlMining As String = String.Empty
        Dim filingMethodClause As String = String.Empty
        Dim sQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtLoanInterest, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1098E frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' Same mapping as the 1098 query: "0" selects IsEFile = 1, "1" selects IsEFile = 0, and
        ' anything else leaves the count unfiltered.
        If (filingMethod = "0") Then
            filingMethodClause = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            filingMethodClause = " and frm.IsEFile = 0 "
        End If
        Return sQuery & filingMethodClause
    End Function

    ''' <summary>
    ''' Over IrsFormData1098T both money columns sum only the constant 0, so totalForms is the one
    ''' figure that varies. Two matching forms give totalForms 2 and TotalAmount 0, and no forms
    ''' give totalForms 0 and NULL sums.
    ''' </summary>
    Public Shared Function Get1098TDataForAll(ByRef filingMethod As String) As String
        Dim sqlMining As String = String.Empty
        Dim filingMethodClause As String = String.Empty
        Dim sQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(0, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1098T frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' The filing-method clause is appended after the @FilerId condition exactly as in the
        ' other summary queries, so all four accept the same filingMethod values.
        If (filingMethod = "0") Then
            filingMethodClause = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            filingMethodClause = " and frm.IsEFile = 0 "
        End If
        Return sQuery & filingMethodClause
    End Function

    Public Shared Function Get1099ADataForAll(ByRef filingMethod As String) As String
        Dim sqlMining As String = String.Empty
        Dim filingMethodClause As String = String.Empty
        Dim sQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(0, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099A frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' An unrecognised filingMethod such as "2" adds no clause, so both e-filed and not e-filed
        ' 1099-A forms are counted.
        If (filingMethod = "0") Then
            filingMethodClause = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            filingMethodClause = " and frm.IsEFile = 0 "
        End If
        ' The returned text needs @FilerId bound before it is run; without that parameter SQLite
        ' treats it as NULL, f.Id = NULL matches nothing, and the query returns only the
        ' zero-count row.
        Return sQuery & filingMethodClause
    End Function


End Class
