' Builds SQLite SQL text for electronic filing and returns it as strings; nothing here opens a
' connection or runs a query. The form queries turn a form-type string such as "W-2" or "1099-INT"
' into a per-form table name by exact, case-sensitive comparison. They then attach the form rows
' to recipient and payer details through one join chain: form row to Recipient, to the recipient's
' BusinessEntity, to Filer, and to the filer's BusinessEntity. Other methods set the IsEfile and
' export flags, and create or clear the temporary tables TempW3, TempEfileList and
' TempExportPayer. The rest create the FilingDeadlines table and rebuild three per-form reporting
' views. Several returned scripts hold more than one statement separated by semicolons.
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.Data.OleDb


Partial Public Class QueryBuilder

#Region "For Filing"

    ''' <summary>
    ''' Returns one SELECT over every form row of the given type belonging to one filer. Each row is
    ''' widened with payer columns (P*) and recipient columns (R*), plus all columns of the form
    ''' table. isEfile 0 or 1 narrows the rows to that IsEfile value. Any other value, such as -1,
    ''' adds no IsEfile condition, so rows with both values come back. The ByRef arguments are only
    ''' read, never assigned.
    ''' </summary>
    Public Shared Function GetTaxDataByFiler(ByRef formType As String, ByRef filerId As Integer, ByRef isEfile As Integer) As String

        Dim strSQL As String = String.Empty
        Dim strField As String = String.Empty

        ' Extra columns are appended after irs.*. 1095-B gets one empty placeholder, f12b. W-2
        ' gets the payer's two kind-of columns plus a set of empty-string placeholders. Every
        ' other type gets nothing extra.
        If formType = "1095-B" Then
            strField = ", '' as f12b"
        ElseIf formType = "W-2" Then
            ' The W-2 placeholders are constant '' values, not read from any table, so every W-2
            ' row has these columns present and empty.
            strField = ", pbus.CompKindOfPayer PayerKind, pbus.CompKindOfEmployer EmployerKind, '' as f15c, '' as f15d, '' as f15cNum, '' as f15cBit, '' as f15dBit, '' as f16c, '' as f17c, '' as f18c, '' as f19c, '' as f20c , '' as f16d, '' as f17d, '' as f18d, '' as f19d, '' as f20d , '' as f15aBit, '' as f15bBit, '' as f15dNum"
        Else
            strField = ""
        End If

        ' Doubling single quotes keeps the form type a valid SQL string literal. || is SQLite
        ' concatenation; a NULL EntityName2 counts as empty in PName.
        strSQL = "SELECT '" & Replace(formType, "'", "''") & "' as FormType, pbus.TaxId as PFIN, pbus.EntityName1 || ' ' || IFNULL(pbus.EntityName2, '') as PName, pbus.AddressStreetLine1 as PAddress1, pbus.AddressStreetLine2 as PAddress2, pbus.AddressCity as PCity, pbus.AddressStateOrProvince as PState, pbus.AddressPostalCode as PZip, pbus.Phone as PPhone, rbus.TaxId as RFIN, 
                rbus.PersNameFirst as RName1, rbus.PersNameLast as RName2, rbus.EMail as REmail, rbus.AddressStreetLine1 as RAddress1, rbus.AddressStreetLine2 as RAddress2, rbus.AddressCity as RCity, rbus.addressStateOrProvince as RState, rbus.AddressCountryCode as RCountry, rbus.AddressPostalCode as RZip, rbus.Phone as RPhone, 
                rbus.EntityName2 as RcompName, irs.*, f.Id as FilerId" & strField & " FROM "

        ' These are separate Ifs rather than ElseIf, so every comparison runs, but at most one can
        ' match because the strings differ. A form type outside this list appends no table name,
        ' so FROM is followed directly by the join text.
        If formType = "W-2" Then
            strSQL = strSQL & "IrsFormDataW2 "
        End If

        If formType = "1099-MISC" Then
            strSQL = strSQL & "IrsFormData1099Misc "
        End If
        If formType = "1099-DIV" Then
            strSQL = strSQL & "IrsFormData1099Div "
        End If
        If formType = "1099-INT" Then
            strSQL = strSQL & "IrsFormData1099Int "
        End If
        If formType = "1099-B" Then
            strSQL = strSQL & "IrsFormData1099B "
        End If
        If formType = "1099-C" Then
            strSQL = strSQL & "IrsFormData1099C "
        End If
        If formType = "1099-R" Then
            strSQL = strSQL & "IrsFormData1099R "
        End If
        If formType = "1099-S" Then
            strSQL = strSQL & "IrsFormData1099S "
        End If
        If formType = "1098" Then
            strSQL = strSQL & "IrsFormData1098 "
        End If
        If formType = "1098-T" Then
            strSQL = strSQL & "IrsFormData1098t "
        End If
        If formType = "1095-B" Then
            strSQL = strSQL & "IrsFormData1095B "
        End If
        If formType = "1095-C" Then
            strSQL = strSQL & "IrsFormData1095C "
        End If
        ' W-2C uses the single-line If form but otherwise behaves like the checks around it.
        If formType = "W-2C" Then strSQL = strSQL & "IrsFormDataW2c "
        If formType = "1094-C" Then
            strSQL = strSQL & "IrsFormData1094C "
        End If

        ' The inner joins drop any form row whose recipient, recipient entity or filer row is
        ' missing. The payer entity is a LEFT JOIN, so a filer without a matching BusinessEntity
        ' still returns its rows with NULL P* columns. PName is then NULL too, because
        ' concatenating a NULL EntityName1 yields NULL. The trailing "where " must be followed by
        ' a condition, which the next steps always add.
        strSQL = strSQL & " irs INNER JOIN Recipient r on r.Id=irs.RecipientId INNer join BusinessEntity rbus on rbus.id=r.RecipientEntityId INNER JOIN Filer f on f.id=r.FilerId Left join BusinessEntity pbus on pbus.id=f.FilerEntityId where "
        ' W-2 and W-2C rows are returned whatever their IsCorrected value. Every other type returns only
        ' rows with IsCorrected = 0. The trailing "And" is completed by the filer condition
        ' appended next.
        If formType <> "W-2" AndAlso formType <> "W-2C" Then
            strSQL = strSQL & "irs.IsCorrected = 0 And  "
        End If

        ' filerId is an Integer, so the concatenation inserts only digits. Example: "1099-INT",
        ' filerId 7 and isEfile 1 end as "...FROM IrsFormData1099Int  irs ... where
        ' irs.IsCorrected = 0 And  f.Id = 7 And IsEfile = 1 ".
        strSQL = strSQL & "f.Id = " & filerId

        ' IsEfile is written without a table alias, so SQLite resolves it against whichever joined
        ' table carries that column name.
        If isEfile = 0 Then
            strSQL = strSQL & " And IsEfile = 0 "
        End If

        If isEfile = 1 Then
            strSQL = strSQL & " And IsEfile = 1 "
        End If

        Return strSQL

    End Function

    ''' <summary>
    ''' Builds the same joined SELECT as GetTaxDataByFiler for a single form row chosen by its Id.
    ''' It omits the FilerId column and applies no IsEfile filter, so the row is returned whether or
    ''' not it is flagged for e-filing. formType is ByRef but only read. formId is ByVal.
    ''' </summary>
    Public Shared Function GetTaxDataByRecipient(ByRef formType As String, ByVal formId As Integer) As String

        Dim strSQL As String = String.Empty
        Dim strField As String = String.Empty

        ' Same per-type extra columns as the filer query, so both queries return matching column
        ' sets for each form type, apart from FilerId.
        If formType = "1095-B" Then
            strField = ", '' as f12b"
        ElseIf formType = "W-2" Then
            strField = ", pbus.CompKindOfPayer PayerKind, pbus.CompKindOfEmployer EmployerKind, '' as f15c, '' as f15d, '' as f15cNum, '' as f15cBit, '' as f15dBit, '' as f16c, '' as f17c, '' as f18c, '' as f19c, '' as f20c , '' as f16d, '' as f17d, '' as f18d, '' as f19d, '' as f20d , '' as f15aBit, '' as f15bBit, '' as f15dNum"
        Else
            strField = ""
        End If

        ' Identical to the filer query's select list except that f.Id as FilerId is not included.
        strSQL = "SELECT '" & Replace(formType, "'", "''") & "' as FormType, pbus.TaxId as PFIN, pbus.EntityName1 || ' ' || IFNULL(pbus.EntityName2, '') as PName, pbus.AddressStreetLine1 as PAddress1, pbus.AddressStreetLine2 as PAddress2, pbus.AddressCity as PCity, pbus.AddressStateOrProvince as PState, pbus.AddressPostalCode as PZip, pbus.Phone as PPhone, rbus.TaxId as RFIN, 
                rbus.PersNameFirst as RName1, rbus.PersNameLast as RName2, rbus.EMail as REmail, rbus.AddressStreetLine1 as RAddress1, rbus.AddressStreetLine2 as RAddress2, rbus.AddressCity as RCity, rbus.addressStateOrProvince as RState, rbus.AddressCountryCode as RCountry, rbus.AddressPostalCode as RZip, rbus.Phone as RPhone, 
                rbus.EntityName2 as RcompName, irs.*" & strField & " FROM "

        If formType = "W-2" Then
            strSQL = strSQL & "IrsFormDataW2 "
        End If

        If formType = "1099-MISC" Then
            strSQL = strSQL & "IrsFormData1099Misc "
        End If
        If formType = "1099-DIV" Then
            strSQL = strSQL & "IrsFormData1099Div "
        End If
        If formType = "1099-INT" Then
            strSQL = strSQL & "IrsFormData1099Int "
        End If
        If formType = "1099-B" Then
            strSQL = strSQL & "IrsFormData1099B "
        End If
        If formType = "1099-C" Then
            strSQL = strSQL & "IrsFormData1099C "
        End If
        If formType = "1099-R" Then
            strSQL = strSQL & "IrsFormData1099R "
        End If
        If formType = "1099-S" Then
            strSQL = strSQL & "IrsFormData1099S "
        End If
        If formType = "1098" Then
            strSQL = strSQL & "IrsFormData1098 "
        End If
        If formType = "1098-T" Then
            strSQL = strSQL & "IrsFormData1098t "
        End If
        If formType = "1095-B" Then
            strSQL = strSQL & "IrsFormData1095B "
        End If
        If formType = "1095-C" Then
            strSQL = strSQL & "IrsFormData1095C "
        End If
        If formType = "W-2C" Then strSQL = strSQL & "IrsFormDataW2c "

        If formType = "1094-C" Then
            strSQL = strSQL & "IrsFormData1094C "
        End If

        ' Same join chain as the filer query. The inner joins mean a form row whose recipient or
        ' filer link is broken returns no row even when its Id exists.
        strSQL = strSQL & " irs INNER JOIN Recipient r on r.Id=irs.RecipientId INNer join BusinessEntity rbus on rbus.id=r.RecipientEntityId INNER JOIN Filer f on f.id=r.FilerId Left join BusinessEntity pbus on pbus.id=f.FilerEntityId where "
        ' As in GetTaxDataByFiler, the IsCorrected test is skipped for W-2 and W-2C, so a corrected
        ' W-2 can still be fetched by Id.
        If formType <> "W-2" AndAlso formType <> "W-2C" Then
            strSQL = strSQL & "irs.IsCorrected = 0 And  "
        End If

        ' The condition is on irs.Id, the form table's own Id, not on a recipient Id. Example:
        ' formType "1098", formId 12 ends with "where irs.IsCorrected = 0 And  irs.Id = 12".
        strSQL = strSQL & "irs.Id = " & formId

        Return strSQL

    End Function

    ''' <summary>
    ''' Returns the SELECT for 1094-C rows of one filer. Unlike the other form queries, it joins the
    ''' form table straight to Filer through irs.FilerId, with no Recipient step. Contact names come
    ''' from the form row itself, and the phone comes from the payer entity. Rows with IsCorrected
    ''' other than 0 are excluded. A form row whose FilerId matches no Filer is dropped by the inner
    ''' join.
    ''' </summary>
    Public Shared Function GetTaxData1094CByFiler(ByRef FormType As String, ByRef FilerId As Integer) As String

        Dim strSQL As String = String.Empty

        ' Each CASE turns a stored flag into text. Exactly 0 gives 'True', and any other value
        ' gives 'False', including 1 and NULL, because NULL never equals 0. Example:
        ' IsMemberALEgroup = 1 gives f21b_bit 'False', and P3JanEssentialOffer = 0 gives f24a2_bit
        ' 'True'. The f11a and f14a columns are constant empty strings.
        strSQL = "SELECT '" & Replace(FormType, "'", "''") & "' AS FormType, pbus.TaxId as PFIN, pbus.EntityName1 || ' ' || IFNULL(pbus.EntityName2, '') as PName, pbus.AddressStreetLine1 as PAddress1, pbus.AddressStreetLine2 as PAddress2, pbus.AddressCity as PCity, 
                pbus.AddressStateOrProvince as PState, pbus.AddressPostalCode as PZip, 
                irs.FilerContactFirstName as CName1, irs.FilerContactMI as CName2, irs.FilerContactLastName as CName3, irs.FilerContactSuffix as CName4, 
                pbus.Phone as CPhone, irs.*, '' as f11a, '' as f14a, 
                case irs.IsMemberALEgroup 
                    when 0 then 'True' else 'False' end as f21b_bit, 
                case irs.P3AllMonthsEssentialOffer 
                    when 0 then 'True' else 'False' end as f23a2_bit, 
                case irs.P3JanEssentialOffer 
                    when 0 then 'True' else 'False' end as f24a2_bit, 
                case irs.P3FebEssentialOffer 
                    when 0 then 'True' else 'False' end as f25a2_bit, 
                case irs.P3MarEssentialOffer 
                    when 0 then 'True' else 'False' end as f26a2_bit, 
                case irs.P3AprilEssentialOffer 
                    when 0 then 'True' else 'False' end as f27a2_bit, 
                case irs.P3MayEssentialOffer 
                    when 0 then 'True' else 'False' end as f28a2_bit, 
                case irs.P3JuneEssentialOffer 
                    when 0 then 'True' else 'False' end as f29a2_bit, 
                case irs.P3JulyEssentialOffer 
                    when 0 then 'True' else 'False' end as f30a2_bit, 
                case irs.P3AugEssentialOffer 
                    when 0 then 'True' else 'False' end as f31a2_bit, 
                case irs.P3SepEssentialOffer 
                    when 0 then 'True' else 'False' end as f32a2_bit, 
                case irs.P3OctEssentialOffer 
                    when 0 then 'True' else 'False' end as f33a2_bit,
                case irs.P3NovEssentialOffer 
                    when 0 then 'True' else 'False' end as f34a2_bit,
                case irs.P3DecEssentialOffer 
                    when 0 then 'True' else 'False' end as f35a2_bit from IrsFormData1094C irs " &
                    "INNER JOIN Filer f on f.id=irs.FilerId 
                    Left join BusinessEntity pbus on pbus.id = f.FilerEntityId 
                    where irs.IsCorrected = 0 and f.Id = " & FilerId

        Return strSQL

    End Function

    ''' <summary>
    ''' Returns an UPDATE that sets IsEfile on one form row, chosen by Id, in the table matching
    ''' FormType. The same form-type strings are used as in the SELECT builders. filerId does not
    ''' appear in the generated SQL. A form type outside the list leaves tblName empty, producing
    ''' "Update  SET ...", which has no table.
    ''' </summary>
    Public Shared Function UpdateFormToEfile(ByRef FormType As String, ByRef Id As Integer, ByRef IsEfile As Integer, ByRef filerId As Integer) As String

        Dim strSQL As String = String.Empty
        Dim tblName As String = String.Empty

        If FormType = "W-2" Then
            tblName = "IrsFormDataW2 "
        End If

        If FormType = "1099-MISC" Then
            tblName = "IrsFormData1099Misc "
        End If
        If FormType = "1099-DIV" Then
            tblName = "IrsFormData1099Div "
        End If
        If FormType = "1099-INT" Then
            tblName = "IrsFormData1099Int "
        End If
        If FormType = "1099-B" Then
            tblName = "IrsFormData1099B "
        End If
        If FormType = "1099-C" Then
            tblName = "IrsFormData1099C "
        End If
        If FormType = "1099-R" Then
            tblName = "IrsFormData1099R "
        End If
        If FormType = "1099-S" Then
            tblName = "IrsFormData1099S "
        End If
        If FormType = "1098" Then
            tblName = "IrsFormData1098 "
        End If
        ' The name is written as IrsFormData1098T here and IrsFormData1098t in the SELECTs. SQLite
        ' identifiers are case-insensitive, so both refer to the same table.
        If FormType = "1098-T" Then
            tblName = "IrsFormData1098T "
        End If
        If FormType = "1095-B" Then
            tblName = "IrsFormData1095B "
        End If
        If FormType = "1095-C" Then
            tblName = "IrsFormData1095C "
        End If
        If FormType = "1094-C" Then
            tblName = "IrsFormData1094C "
        End If
        If FormType = "W-2C" Then tblName = "IrsFormDataW2c "

        ' Example: FormType "1098", Id 15 and IsEfile 1 give "Update IrsFormData1098  SET IsEfile
        ' = 1 WHERE Id = 15". The doubled space comes from the trailing space stored in tblName.
        ' IsEfile is inserted as a number, so any integer passes through unchanged.
        strSQL = "Update " & tblName & " SET IsEfile = " & IsEfile & " WHERE Id = " & Id

        Return strSQL

    End Function

    ''' <summary>
    ''' Stores the export flag in the CompIsSelfComp column of one BusinessEntity row. Example: Id
    ''' 3, isExport 1 gives "Update BusinessEntity SET CompIsSelfComp = 1 WHERE Id = 3".
    ''' </summary>
    Public Shared Function UpdateBusinessEntityExport(ByRef Id As Integer, ByRef isExport As Integer) As String

        Dim strSQL As String = String.Empty

        strSQL = "Update BusinessEntity SET CompIsSelfComp = " & isExport & " WHERE Id = " & Id

        Return strSQL

    End Function

    ''' <summary>
    ''' TempExportPayer, as created by CreateExportPayer, has no key on Id, so every row sharing
    ''' this Id is deleted, not just one.
    ''' </summary>
    Public Shared Function DeleteTempExportData(ByRef Id As Integer) As String

        Dim strSQL As String = String.Empty

        strSQL = "DELETE FROM TempExportPayer WHERE Id = " & Id

        Return strSQL

    End Function

    ''' <summary>
    ''' IF NOT EXISTS makes this safe to run on every start: an existing table and its rows are left
    ''' as they are. The deadline and version columns are VARCHAR, so dates are stored and compared
    ''' as text.
    ''' </summary>
    Public Shared Function CreateFilingDeadlineTable() As String
        Dim strSQL As String = "CREATE TABLE IF NOT EXISTS FilingDeadlines (
                Id               INTEGER      PRIMARY KEY AUTOINCREMENT
                                              NOT NULL,
                FormType         VARCHAR (20),
                RecipientCopy    VARCHAR (25),
                PaperFiling      VARCHAR (25),
                ElectronicFiling VARCHAR (25),
                SoftwareVersion  VARCHAR (25));"
        Return strSQL
    End Function

    ''' <summary>
    ''' A two-statement script: the DROP runs first, so every call discards any earlier TempW3 rows
    ''' and recreates the table empty. The BOOLEAN flags default to 0. The NOCASE columns compare
    ''' ASCII letters without regard to case. The Sum* and amount columns are declared DECIMAL(16,
    ''' 2), which SQLite stores with numeric affinity rather than as fixed two-place decimals.
    ''' </summary>
    Public Shared Function CreateTempW3() As String
        Dim strSQL As String = "DROP TABLE IF EXISTS TempW3;
				CREATE TABLE TempW3 (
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
                IsEfile                  BOOLEAN);"
        Return strSQL
    End Function

    ''' <summary>
    ''' Unlike TempW3, this uses IF NOT EXISTS with no DROP, so rows left from an earlier run stay
    ''' until removed elsewhere. Only TIN is NOT NULL, and there is no key, so duplicate rows are
    ''' allowed.
    ''' </summary>
    Public Shared Function CreateTempEfileList() As String
        Dim strSQL As String = "CREATE TABLE IF NOT EXISTS TempEfileList (
                TIN         CHAR (11) NOT NULL,
                FirstName   CHAR (20),
                LastName    CHAR (20),
                CompanyName CHAR (40),
                EntityName1 CHAR (40),
                EntityName2 CHAR (40),
                FormType    CHAR (20) 
            );"
        Return strSQL
    End Function

    ''' <summary>
    ''' When run, this raises a "no such table" error if TempExportPayer does not exist, and returns
    ''' zero rows if it exists but is empty.
    ''' </summary>
    Public Shared Function CheckExportTable() As String
        Dim strSQL As String = "Select Id from TempExportPayer;"
        Return strSQL
    End Function

    ''' <summary>
    ''' IF EXISTS lets the drop run whether or not the table is present. Running this before
    ''' CreateExportPayer gives an empty table, because CreateExportPayer alone keeps existing rows.
    ''' </summary>
    Public Shared Function DeleteExportPayer() As String
        Dim strSQL As String = "DROP TABLE IF EXISTS TempExportPayer;"
        Return strSQL
    End Function

    ''' <summary>
    ''' The PFIN, PName, RFIN, RName1 and RName2 columns use the same names as the aliases produced
    ''' by GetTaxDataByFiler. Neither PId nor Id is unique, since the table declares no key.
    ''' </summary>
    Public Shared Function CreateExportPayer() As String
        Dim strSQL As String = "CREATE TABLE IF NOT EXISTS TempExportPayer (
                PId    INTEGER   NOT NULL,
                Id     INTEGER   NOT NULL,
                PFIN   CHAR (11) NOT NULL,
                PName  CHAR (40),
                RFIN   CHAR (11),
                RName1 CHAR (40),
                RName2 CHAR (40)
            );"
        Return strSQL
    End Function

    ''' <summary>
    ''' Only NULL flags are changed to 0; rows already holding 0 or 1 keep their value. Afterwards a
    ''' test such as CompIsSelfComp = 0 also matches entities that were never flagged, since NULL =
    ''' 0 is never true in SQL.
    ''' </summary>
    Public Shared Function ResetBusinessEntityExport() As String
        Dim strSQL As String = "UPDATE BusinessEntity SET CompIsSelfComp = 0 WHERE CompIsSelfComp IS NULL;"
        Return strSQL
    End Function

    ''' <summary>
    ''' Two DELETEs against lkupEinValidPrefix. Running the script again does nothing further,
    ''' because no matching rows remain.
    ''' </summary>
    Public Shared Function UpdateFedIdList() As String
        Dim strSQL As String = "DELETE FROM lkupEinValidPrefix WHERE EinPrefix = '69';
                DELETE FROM lkupEinValidPrefix WHERE EinPrefix = '70';"
        Return strSQL
    End Function

    ''' <summary>
    ''' Rebuilds viewForm1098PerRecipientPerFiler by dropping it and creating it again. The DROP has
    ''' no IF EXISTS, and SQLite reports an error when dropping a missing view, so the view must
    ''' already exist. Only finished 1098 rows appear. The inner join to lkupCountry also drops any
    ''' recipient whose AddressCountryCode has no matching Code, including NULL codes. FilerZip and
    ''' RecZip join country code and postal code, so 'US' and '12345' give 'US,  12345'; a NULL in
    ''' either part makes the whole value NULL. COMPFEDID is the Filer Id, while FEDERALID is the
    ''' payer's TaxId.
    ''' </summary>
    Public Shared Function CreateView1098() As String
        Dim strSQL As String = "Drop View viewForm1098PerRecipientPerFiler;
            CREATE VIEW viewForm1098PerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN,RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, t1098.IsFinished AS FINISHED,
           FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location,
           FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
           FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity,
           FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1,
           RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity,
           RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           RecipientEntity.PersNameMiddle AS R_MNAME,
           RecipientEntity.PersNameSuffix AS R_SUFFIX,
           t1098.ClientId AS ID_CLIENT, t1098.AccountNumber AS ACCT_NO,
           t1098.AmtMortgageInterest AS INTEREST, t1098.AmtOutstanding AS OutstandingMortgage,
           ifnull(t1098.OriginationDate, '') AS OriginationDate,
           t1098.AmtOverPaid AS OVERPAID, t1098.AmtInsurance AS INSURANCE,
           t1098.AmtPointPaid AS POINTPAID, t1098.IsSameAddress AS SameAddress,
           t1098.PropertyAddress1, t1098.PropertyAddress2, t1098.PropertyAddress3,
           t1098.PropertyDesc1 AS DESC1, t1098.PropertyDesc2 AS DESC2,
           t1098.PropertyDesc3 AS DESC3, t1098.PropertyDesc4 AS DESC4,
           t1098.NumberOfMortgage AS NUMBERMORTGAGE,
           t1098.Other1, t1098.Other2, t1098.IsVoid, t1098.IsCorrected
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
           IrsFormData1098 AS t1098 ON Recipient.Id = t1098.RecipientId
     WHERE (t1098.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
        Return strSQL
    End Function

    ''' <summary>
    ''' Rebuilds viewForm1098tPerRecipientPerFiler the same way as the 1098 view. It carries the
    ''' same DROP precondition, the same lkupCountry filter, the same finished-only condition and
    ''' the same ordering. The columns come from IrsFormData1098t. IsSolicitedTIN is exposed under
    ''' the alias IsValidSsn.
    ''' </summary>
    Public Shared Function CreateView1098T() As String
        Dim strSQL As String = "Drop View viewForm1098tPerRecipientPerFiler;
            CREATE VIEW viewForm1098tPerRecipientPerFiler AS
           SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME, 
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX, 
            RecipientEntity.EntityName2 AS R_NAME2, Recipient.Id AS PERSID,
           RecipientEntity.TaxId AS R_SSN, t1098t.IsFinished AS FINISHED,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           t1098t.ClientId AS ID_CLIENT, t1098t.AccountNumber AS ACCT_NO,
           t1098t.IsSolicitedTIN AS IsValidSsn, t1098t.ServiceProvider,
           t1098t.AmtTuition AS Tuition, t1098t.AmtRelatedExpenses AS RelatedExpenses,
           t1098t.IsReportMethod, t1098t.AmtAdjustments AS Adjusted,
           t1098t.AmtGrants AS Grants, t1098t.AmtAdjustPriorYear,
           t1098t.IsAcademicPeriod, t1098t.IsHalfTime, t1098t.IsGraduate,
           t1098t.AmtRefund, t1098t.IsVoid, t1098t.IsCorrected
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
           IrsFormData1098t AS t1098t ON Recipient.Id = t1098t.RecipientId
     WHERE (t1098t.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
        Return strSQL
    End Function

    ''' <summary>
    ''' Rebuilds viewForm1099bPerRecipientPerFiler with the same joins, DROP precondition, country
    ''' filter and ordering as the other two views. Here DateAcquired and DateSold pass through
    ''' IFNULL, so a missing date reads as an empty string rather than NULL. IrsFormData1099b is the
    ''' same table as IrsFormData1099B used above, because SQLite table names ignore case.
    ''' </summary>
    Public Shared Function CreateView1099B() As String
        Dim strSQL As String = "Drop View viewForm1099bPerRecipientPerFiler;
            CREATE VIEW viewForm1099bPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.TaxId AS R_SSN, b99.IsFinished AS FINISHED,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           b99.ClientId AS ID_CLIENT, b99.AccountNumber AS ACCT_NO,
           b99.IsFATCA AS FATCA, b99.IsSecondTaxIdNoted AS TIN_2,
           b99.CUSIP, b99.FORM8949Code,
           b99.FORM8949CodeDescription, b99.PropertyDescription,
           ifnull(b99.DateAcquired, '') AS DateAcquired, ifnull(b99.DateSold, '') AS DateSold,
           b99.AmtProceeds AS Proceeds, b99.AmtCost AS Costs,
           b99.AmtMarketDiscount AS Market, b99.AmtWashSales AS WashSales,
           b99.IsShortTerm AS ShortTerm, b99.IsLongTerm AS LongTerm,
           b99.IsOrdinary AS Ordinary, b99.IsIrsReported AS IrsReported,
           b99.AmtFederalTax AS FedTax, b99.IsNoncovered AS Noncovered,
           b99.IsGrossProceeds AS GrossProceeds, b99.IsNetProceeds AS NetProceeds,
           b99.IsLossNotAllowed AS LossNotAllowed, b99.AmtCurrentClosedContract AS CurrentClosedContract,
           b99.AmtPriorOpenContract AS PriorOpenContract, b99.AmtCurrentOpenContract AS CurrentOpenContract,
           b99.AmtAggregateProfit AS AggregateProfit, b99.IsCollectibles AS Collectibles,
           b99.AmtBartering AS Bartering,
           b99.State1, b99.State2, b99.StateIdNo1, b99.StateIdNo2,
           b99.StateTaxWithheld1 AS StateTax1, b99.StateTaxWithheld2 AS StateTax2,
           b99.IsVoid, b99.IsCorrected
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
           IrsFormData1099b AS b99 ON Recipient.Id = b99.RecipientId
     WHERE (b99.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
        Return strSQL
    End Function

#End Region

End Class
