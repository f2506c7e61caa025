' Builds SQL text for a SQLite database used in data export and test-site setup. Each shared
' function only returns a statement string, and the caller runs it. Most queries use the same
' joins: Filer.FilerEntityId and Recipient.RecipientEntityId point at BusinessEntity rows, and
' Recipient.FilerId ties each recipient to its filer. The form-type functions pick one form-data
' table by an exact string such as "W-2" or "1099-MISC" and give it the alias frm. Integer flags
' of 0 or 1 add a filter, and any other value adds none. Ids are joined into the text as numbers.
Imports System.Data.SQLite

Partial Public Class QueryBuilder

    Public Shared Function CreateView1094C() As String
        ' The one string holds two statements, a drop and then a create, so whatever runs it must
        ' execute more than one statement per call. The view uses inner joins, so a filer whose
        ' entity has no matching StateOrProvinceCode, or that has no IrsFormData1094C row, is left
        ' out. FilerZip puts the country code before the postal code with a comma and two spaces,
        ' so "US" and "12345" give "US,  12345". If either part is NULL, FilerZip is NULL, because
        ' || with NULL yields NULL in SQLite.
        Const stmt As String = "DROP VIEW viewForm1094CPerRecipientPerFiler;
            CREATE VIEW viewForm1094CPerRecipientPerFiler AS
                SELECT Filer.Id AS COMPFEDID,
                       FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2, FilerEntity.TaxId AS FEDERALID,
                       FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
                       FilerEntity.AddressCity AS FilerCity, FilerState.Name AS FilerState,
                       FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip, FilerEntity.Phone,
                       t94c.FilerContactFirstName, t94c.FilerContactMI, t94c.FilerContactLastName, t94c.FilerContactSuffix,
                       t94c.ProviderName, t94c.ProviderEin, t94c.ProviderStreet, t94c.ProviderCity, t94c.ProviderState, t94c.ProviderPostal,
                       t94c.ProviderContactFirstName, t94c.ProviderContactMI, t94c.ProviderContactLastName, t94c.ProviderContactSuffix,
                       t94c.ProviderPhone, t94c.TotalFormCount, t94c.IsAuthoritative, t94c.TotalFormForALE,
                       t94c.IsMemberALEgroup, t94c.IsQualifyingOffer, t94c.Is98percent, t94c.ContactTitle,
                       t94c.P3AllMonthsEssentialOffer, t94c.P3AllMonthsSection4980hCount, t94c.P3AllMonthsALEmemberCount,
                       t94c.P3AllMonthsAggregatedGroup, t94c.P3AllMonthsSection4980hRelief,
                       t94c.P3JanEssentialOffer, t94c.P3JanSection4980hCount, t94c.P3JanALEmemberCount,
                       t94c.P3JanAggregatedGroup, t94c.P3JanSection4980hRelief,
                       t94c.P3FebEssentialOffer, t94c.P3FebSection4980hCount, t94c.P3FebALEmemberCount,
                       t94c.P3FebAggregatedGroup, t94c.P3FebSection4980hRelief,
                       t94c.P3MarEssentialOffer, t94c.P3MarSection4980hCount, t94c.P3MarALEmemberCount,
                       t94c.P3MarAggregatedGroup, t94c.P3MarSection4980hRelief,
                       t94c.P3AprilEssentialOffer, t94c.P3AprilSection4980hCount, t94c.P3AprilALEmemberCount,
                       t94c.P3AprilAggregatedGroup, t94c.P3AprilSection4980hRelief,
                       t94c.P3MayEssentialOffer, t94c.P3MaySection4980hCount, t94c.P3MayALEmemberCount,
                       t94c.P3MayAggregatedGroup, t94c.P3MaySection4980hRelief,
                       t94c.P3JuneEssentialOffer, t94c.P3JuneSection4980hCount, t94c.P3JuneALEmemberCount,
                       t94c.P3JuneAggregatedGroup, t94c.P3JuneSection4980hRelief,
                       t94c.P3JulyEssentialOffer, t94c.P3JulySection4980hCount, t94c.P3JulyALEmemberCount,
                       t94c.P3JulyAggregatedGroup, t94c.P3JulySection4980hRelief,
                       t94c.P3AugEssentialOffer, t94c.P3AugSection4980hCount, t94c.P3AugALEmemberCount,
                       t94c.P3AugAggregatedGroup, t94c.P3AugSection4980hRelief,
                       t94c.P3SepEssentialOffer, t94c.P3SepSection4980hCount, t94c.P3SepALEmemberCount,
                       t94c.P3SepAggregatedGroup, t94c.P3SepSection4980hRelief,
                       t94c.P3OctEssentialOffer, t94c.P3Octsection4980hCount, t94c.P3OctALEmemberCount,
                       t94c.P3OctAggregatedGroup, t94c.P3OctSection4980hRelief,
                       t94c.P3NovEssentialOffer, t94c.P3NovSection4980hCount, t94c.P3NovALEmemberCount,
                       t94c.P3NovAggregatedGroup, t94c.P3NovSection4980hRelief,
                       t94c.P3DecEssentialOffer, t94c.P3DecSection4980hCount, t94c.P3DecALEmemberCount,
                       t94c.P3DecAggregatedGroup, t94c.P3DecSection4980hRelief,
                       t94c.P4L36Name, t94c.P4L36EIN, t94c.P4L37Name, t94c.P4L37EIN, t94c.P4L38Name, t94c.P4L38EIN,
                       t94c.P4L39Name, t94c.P4L39EIN, t94c.P4L40Name, t94c.P4L40EIN, t94c.P4L41Name, t94c.P4L41EIN,
                       t94c.P4L42Name, t94c.P4L42EIN, t94c.P4L43Name, t94c.P4L43EIN, t94c.P4L44Name, t94c.P4L44EIN,
                       t94c.P4L45Name, t94c.P4L45EIN, t94c.P4L46Name, t94c.P4L46EIN, t94c.P4L47Name, t94c.P4L47EIN,
                       t94c.P4L48Name, t94c.P4L48EIN, t94c.P4L49Name, t94c.P4L49EIN, t94c.P4L50Name, t94c.P4L50EIN,
                       t94c.P4L51Name, t94c.P4L51EIN, t94c.P4L52Name, t94c.P4L52EIN, t94c.P4L53Name, t94c.P4L53EIN, 
                       t94c.P4L54Name, t94c.P4L54EIN, t94c.P4L55Name, t94c.P4L55EIN, t94c.P4L56Name, t94c.P4L56EIN,
                       t94c.P4L57Name, t94c.P4L57EIN, t94c.P4L58Name, t94c.P4L58EIN, t94c.P4L59Name, t94c.P4L59EIN,
                       t94c.P4L60Name, t94c.P4L60EIN, t94c.P4L61Name, t94c.P4L61EIN, t94c.P4L62Name, t94c.P4L62EIN,
                       t94c.P4L63Name, t94c.P4L63EIN, t94c.P4L64Name, t94c.P4L64EIN, t94c.P4L65Name, t94c.P4L65EIN,
                       t94c.IsCorrected, t94c.FILING
                  FROM BusinessEntity AS FilerEntity
                       INNER JOIN
                       Filer ON FilerEntity.Id = Filer.FilerEntityId
                       INNER JOIN
                       lkupStateOrProvince AS FilerState ON FilerEntity.AddressStateOrProvince = FilerState.StateOrProvinceCode
                       INNER JOIN
                       IrsFormData1094C AS t94c ON Filer.Id = t94c.FilerId
                 ORDER BY P_NAME;"

        Return stmt
    End Function

    ''' <summary>
    ''' This sets PartnerSite on the SoftwareProductKey rows whose CodeNumber matches exactly. The
    ''' next two functions build the same update and differ only in the CodeNumber they match. If no
    ''' row matches, nothing changes.
    ''' </summary>
    Public Shared Function UpdateACATestSites() As String

        Dim statement As String = "UPDATE SoftwareProductKey SET PartnerSite = 'qa.partner.example' WHERE CodeNumber = '3818 7698 TEST';"
        Return statement
    End Function
    Public Shared Function UpdateLSLTestSites() As String
        Dim statement As String = "UPDATE SoftwareProductKey SET PartnerSite = 'qa.partner.example' WHERE CodeNumber = '2233 9290 TEST';"
        Return statement
    End Function
    Public Shared Function UpdateTFPTestSites() As String
        Dim statement As String = "UPDATE SoftwareProductKey SET PartnerSite = 'qa.partner.example' WHERE CodeNumber = '5290 2730 TEST';"
        Return statement
    End Function
    Public Shared Function UpdateLLXLTestSites() As String
        ' This is an insert-if-absent: the SELECT yields its one row only when no existing row
        ' matches all four values. Running it again therefore adds nothing. A row that differs
        ' from these values in any one of the four columns does not block the insert.
        Dim statement As String = "INSERT INTO SoftwareProductKey(Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle) 
            SELECT 28, '2233 9292 TEST', 'LaserLink XL for Testsite', 'qa.partner.example', 'LSL' 
            WHERE NOT EXISTS(SELECT 1 FROM SoftwareProductKey 
            WHERE CodeNumber = '2233 9292 TEST' AND PartnerName = 'LaserLink XL for Testsite' 
            AND PartnerSite = 'qa.partner.example' AND SoftwareTitle = 'LSL');"
        Return statement
    End Function
    ' Data export from the temp export table
    Public Shared Function GetExportedPayerList() As String
        Dim Stmt As String = String.Empty
        ' GROUP BY PId returns one row per payer in TempExportPayer. PName, which is not grouped,
        ' comes from one of that payer's rows.
        Stmt = "SELECT PId, PName from TempExportPayer GROUP BY PId;"
        Return Stmt
    End Function
    ' Data export from the temp export table
    Public Shared Function GetExportedRecipientList(ByVal FilterId As Integer) As String
        Dim Stmt As String = String.Empty
        ' FilterId is meant to be a PId from the payer list above. GROUP BY Id collapses repeated
        ' rows with the same Id into one. The quoted aliases give the grid its column headings
        ' "Full Name" and "Alternate Name".
        Stmt = "SELECT RFIN AS TIN, RName1 AS 'Full Name', RName2 AS 'Alternate Name' from TempExportPayer WHERE PId = " & FilterId & " GROUP BY Id;"
        Return Stmt
    End Function
    ' Payers for data export
    Public Shared Function GetPayersToExport(ByVal isExport As Integer) As String
        Dim Stmt As String = String.Empty
        Stmt = "Select f.Id, bus.EntityName1 from Filer f "
        Stmt += "INNER JOIN BusinessEntity bus On bus.Id = f.FilerEntityId "
        ' With 0 the query keeps filers whose entity has CompIsSelfComp = 0. With 1 it keeps those
        ' with CompIsSelfComp = 1. Any other value adds no WHERE, so every filer with an entity
        ' row is listed.
        If isExport = 0 Then
            Stmt += "WHERE bus.CompIsSelfComp = 0 "
        End If
        If isExport = 1 Then
            Stmt += "WHERE bus.CompIsSelfComp = 1 "
        End If
        ' The leading space keeps GROUP BY separate from the filter text before it. The GROUP BY
        ' turns duplicate filer rows into one row per filer.
        Stmt += " GROUP BY f.Id, bus.EntityName1;"
        Return Stmt
    End Function
    ' Data export for the Recipient table
    Public Shared Function GetRecipientsOfPayersToExport(ByVal filerId As Integer, ByVal isExport As Integer) As String
        Dim Stmt As String = String.Empty

        ' isExport is compared directly with CompIsSelfComp. Unlike GetPayersToExport, no value
        ' here means "all": a value of 2 matches only entities that store 2. The result has one
        ' row per recipient of that filer, along with the filer's name.
        Stmt = "Select Filer.Id As COMPFEDID, FilerEntity.EntityName1 As P_NAME,  
                RecipientEntity.Id as Id, RecipientEntity.CompIsSelfComp 
                FROM BusinessEntity AS RecipientEntity INNER JOIN 
                Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId INNER JOIN 
                Filer ON Recipient.FilerId = Filer.Id INNER JOIN 
                BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id 
                WHERE Filer.Id = " & filerId & " AND RecipientEntity.CompIsSelfComp = " & isExport
        Return Stmt
    End Function
    ' Data export for a self-filing payer
    Public Shared Function GetSinglePayerToExport(ByVal filerId As Integer, ByVal isExport As Integer) As String
        Dim Stmt As String = String.Empty

        ' This returns the filer's own BusinessEntity id, and only when that entity's
        ' CompIsSelfComp equals isExport. Otherwise the result is empty. A filer id with no Filer
        ' row also gives no rows.
        Stmt = "SELECT Filer.Id AS COMPFEDID, FilerEntity.Id as Id 
                FROM BusinessEntity AS FilerEntity 
                INNER JOIN Filer ON Filer.FilerEntityId = FilerEntity.Id 
                WHERE Filer.Id = " & filerId & " AND FilerEntity.CompIsSelfComp = " & isExport
        Return Stmt
    End Function

    ' Payers for data export by form type
    Public Shared Function GetPayerByFormType(ByRef formType As String, ByVal isEfile As Integer) As String
        Dim Stmt As String = String.Empty
        Dim Condition As String = String.Empty

        ' A filer appears only if at least one of its recipients has a row in the chosen form
        ' table, because both joins are inner. The formType string must match one of the listed
        ' values exactly. Any other value adds no frm join, yet the clauses below still refer to
        ' frm.
        Stmt = "SELECT f.Id, bus.EntityName1 from Filer f INNER JOIN Recipient r ON f.id = r.FilerId "
        If formType = "W-2" Then
            Stmt += "INNER JOIN IrsFormDataW2 frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-MISC" Then
            Stmt += "INNER JOIN IrsFormData1099Misc frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-DIV" Then
            Stmt += "INNER JOIN IrsFormData1099Div frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-INT" Then
            Stmt += "INNER JOIN IrsFormData1099Int frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-B" Then
            Stmt += "INNER JOIN IrsFormData1099B frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-C" Then
            Stmt += "INNER JOIN IrsFormData1099C frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-R" Then
            Stmt += "INNER JOIN IrsFormData1099R frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-S" Then
            Stmt += "INNER JOIN IrsFormData1099S frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1098" Then
            Stmt += "INNER JOIN IrsFormData1098 frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1098-T" Then
            Stmt += "INNER JOIN IrsFormData1098t frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1095-B" Then
            Stmt += "INNER JOIN IrsFormData1095B frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1095-C" Then
            Stmt += "INNER JOIN IrsFormData1095C frm ON r.Id = frm.RecipientId "
        End If
        If formType = "W-2C" Then Stmt += "INNER JOIN IrsFormDataW2c frm ON r.Id = frm.RecipientId "
        ' IsVoid and IsEfile are not qualified, so SQLite resolves each to whichever joined table
        ' has that column.
        Stmt += " INNER JOIN BusinessEntity bus ON bus.Id=f.FilerEntityId WHERE IsVoid = 0 "
        ' The filters differ by form. W-2 rows must have an AmtWages value that is neither NULL
        ' nor an empty string. W-2C rows get no extra filter. Every other form drops rows with
        ' IsCorrected set. For example, "1099-R" keeps only rows with IsCorrected = 0, while
        ' "W-2C" keeps corrected and uncorrected rows alike.
        If formType <> "W-2" AndAlso formType <> "W-2C" Then
            Stmt += " and frm.IsCorrected = 0 "
        ElseIf formType = "W-2" Then
            Stmt += " and (frm.AmtWages NOT NULL AND frm.AmtWages <> '') "
        End If
        ' With 0 only non-e-filed rows remain, and with 1 only e-filed rows remain. Any other
        ' value keeps both.
        If isEfile = 0 Then
            Stmt += " And IsEfile = 0 "
        End If
        If isEfile = 1 Then
            Stmt += " And IsEfile = 1 "
        End If
        ' A filer with many matching form rows would repeat, so the GROUP BY brings it down to one
        ' row per filer.
        Stmt += " GROUP BY f.Id,bus.EntityName1"
        Return Stmt
    End Function

    ' E-filed employees for export
    Public Shared Function GetEmployeeEfileByFilter(ByRef formType As String, ByVal FilterId As Integer) As String
        Dim Stmt As String = String.Empty
        Dim Condition As String = String.Empty

        ' The W-2 branch writes its whole statement at once, and the branch below builds the same
        ' SELECT with a table that depends on the form. Replace doubles each apostrophe so
        ' formType can sit inside quotes as a literal: O'X becomes 'O''X'. Both branches return
        ' only rows where frm.IsEfile = 1.
        If formType = "W-2" Then
            Stmt = "select  bus.TaxId As TIN, bus.PersNameFirst As FirstName, bus.PersNameLast As LastName, 
            bus.EntityName2 As CompanyName, bus2.EntityName1, bus2.EntityName2, '" & Replace(formType, "'", "''") & "' as FormType 
            from Recipient r INNER JOIN Filer f on r.FilerId = f.id 
            INNER JOIN IrsFormDataW2 frm ON r.Id = frm.RecipientId 
            INNER JOIN BusinessEntity bus ON bus.Id = r.RecipientEntityId 
            INNER JOIN BusinessEntity bus2 ON  bus2.Id = f.FilerEntityId 
            WHERE f.id = " & FilterId & " And frm.IsEfile = 1;"
        End If
        ' This branch covers every form except W-2. If formType matches none of the Ifs below, no
        ' frm join is added, but the WHERE still names frm.
        If formType <> "W-2" Then
            Stmt = "select  bus.TaxId As TIN, bus.PersNameFirst As FirstName, bus.PersNameLast As LastName, 
            bus.EntityName2 As CompanyName, bus2.EntityName1, bus2.EntityName2, '" & Replace(formType, "'", "''") & "' as FormType 
            from Recipient r INNER JOIN Filer f on r.FilerId = f.id "

            If formType = "1099-MISC" Then
                Stmt += "INNER JOIN IrsFormData1099Misc frm On r.Id = frm.RecipientId "
            End If
            If formType = "1099-DIV" Then
                Stmt += "INNER JOIN IrsFormData1099Div frm On r.Id = frm.RecipientId "
            End If
            If formType = "1099-INT" Then
                Stmt += "INNER JOIN IrsFormData1099Int frm On r.Id = frm.RecipientId "
            End If
            If formType = "1099-B" Then
                Stmt += "INNER JOIN IrsFormData1099B frm On r.Id = frm.RecipientId "
            End If
            If formType = "1099-C" Then
                Stmt += "INNER JOIN IrsFormData1099C frm On r.Id = frm.RecipientId "
            End If
            If formType = "1099-R" Then
                Stmt += "INNER JOIN IrsFormData1099R frm On r.Id = frm.RecipientId "
            End If
            If formType = "1099-S" Then
                Stmt += "INNER JOIN IrsFormData1099S frm On r.Id = frm.RecipientId "
            End If
            If formType = "1098" Then
                Stmt += "INNER JOIN IrsFormData1098 frm On r.Id = frm.RecipientId "
            End If
            If formType = "1098-T" Then
                Stmt += "INNER JOIN IrsFormData1098t frm On r.Id = frm.RecipientId "
            End If
            If formType = "1095-B" Then
                Stmt += "INNER JOIN IrsFormData1095B frm On r.Id = frm.RecipientId "
            End If
            If formType = "1095-C" Then
                Stmt += "INNER JOIN IrsFormData1095C frm On r.Id = frm.RecipientId "
            End If
            If formType = "W-2C" Then Stmt += "INNER JOIN IrsFormDataW2c frm On r.Id = frm.RecipientId "
            ' W-2C skips the IsCorrected test. Every other form in this branch keeps only
            ' uncorrected rows. bus is the recipient's entity and bus2 is the filer's.
            Stmt += " INNER JOIN BusinessEntity bus ON bus.Id = r.RecipientEntityId 
                    INNER JOIN BusinessEntity bus2 ON  bus2.Id = f.FilerEntityId 
                    WHERE f.id = " & FilterId & If(formType = "W-2C", "", " And frm.IsCorrected = 0") & " and frm.IsEfile = 1;"
        End If
        Return Stmt
    End Function

    ' Employees for data export by form type
    Public Shared Function GetEmployeeByFormType(ByRef formType As String, ByRef filerId As Integer, ByRef isEfile As Integer, ByRef sort As String) As String
        Dim Stmt As String = String.Empty

        ' When PersNameFirst is NULL or empty, the label is TaxId, a dash and EntityName2.
        ' Otherwise it is TaxId, a dash and the full personal name. For example, 111, Ann, B, Lee
        ' gives "111-Ann B Lee". A NULL middle name counts as empty.
        Stmt = "Select frm.id As fid, r.id, 
                case when (bus.PersNameFirst is Null or bus.PersNameFirst = '') 
                then bus.TaxId || '-' || bus.EntityName2 
                else bus.TaxId || '-' || bus.PersNameFirst || ' ' || IFNULL(bus.PersNameMiddle, '') || ' ' || bus.PersNameLast end 
                as TaxIdAndEntityName from Recipient r INNER JOIN Filer f on r.FilerId=f.id "
        ' Only one of these Ifs can match, so the query has at most one frm join. An unmatched
        ' formType leaves frm undefined for the WHERE below.
        If formType = "W-2" Then
            Stmt += "INNER JOIN IrsFormDataW2 frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-MISC" Then
            Stmt += "INNER JOIN IrsFormData1099Misc frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-DIV" Then
            Stmt += "INNER JOIN IrsFormData1099Div frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-INT" Then
            Stmt += "INNER JOIN IrsFormData1099Int frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-B" Then
            Stmt += "INNER JOIN IrsFormData1099B frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-C" Then
            Stmt += "INNER JOIN IrsFormData1099C frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-R" Then
            Stmt += "INNER JOIN IrsFormData1099R frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-S" Then
            Stmt += "INNER JOIN IrsFormData1099S frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1098" Then
            Stmt += "INNER JOIN IrsFormData1098 frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1098-T" Then
            Stmt += "INNER JOIN IrsFormData1098t frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1095-B" Then
            Stmt += "INNER JOIN IrsFormData1095B frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1095-C" Then
            Stmt += "INNER JOIN IrsFormData1095C frm ON r.Id = frm.RecipientId "
        End If
        If formType = "W-2C" Then Stmt += "INNER JOIN IrsFormDataW2c frm ON r.Id = frm.RecipientId "
        ' Unlike GetPayerByFormType, this also limits the rows to one filer. It returns one row
        ' per form record, so a recipient with two form rows appears twice, each time with its own
        ' fid.
        Stmt += " INNER JOIN BusinessEntity bus ON bus.Id = r.RecipientEntityId WHERE IsVoid = 0 and f.id = " & filerId
        ' These are the same per-form filters as in GetPayerByFormType: W-2 needs a non-empty
        ' AmtWages, W-2C has no extra filter, and all other forms exclude corrected rows.
        If formType <> "W-2" AndAlso formType <> "W-2C" Then
            Stmt += " and frm.IsCorrected = 0 "
        ElseIf formType = "W-2" Then
            Stmt += " and (frm.AmtWages NOT NULL AND frm.AmtWages <> '') "
        End If
        If isEfile = 0 Then
            Stmt += " And IsEfile = 0 "
        End If
        If isEfile = 1 Then
            Stmt += " And IsEfile = 1 "
        End If
        ' sort must be one of these exact labels. Any other value, including an empty string,
        ' falls back to TaxId. Rows with equal sort values come back in no set order.
        If sort = "TIN" Then
            Stmt += " ORDER BY bus.TaxId"
        ElseIf sort = "First Name" Then
            Stmt += " ORDER BY bus.PersNameFirst"
        ElseIf sort = "Last Name" Then
            Stmt += " ORDER BY bus.PersNameLast"
        ElseIf sort = "Company Name" Then
            Stmt += " ORDER BY bus.EntityName2"
        Else
            Stmt += " ORDER BY bus.TaxId"
        End If
        Return Stmt
    End Function

    ' Data export for the Recipient table
    Public Shared Function GetEmployeeToExport(ByRef filerId As Integer, ByRef isExport As Integer, ByRef sort As String) As String
        Dim Stmt As String = String.Empty

        ' Here the fallback label is chosen by testing PersNameLast, not PersNameFirst. An empty
        ' last name with EntityName2 "Acme" and TaxId 111 gives "111-Acme". A present last name
        ' with a NULL PersNameFirst makes the whole label NULL, because || with NULL yields NULL
        ' in SQLite. fid here is the recipient id, not a form-row id.
        Stmt = "Select r.Id As fid, 
                case when (bus.PersNameLast is Null or bus.PersNameLast = '') 
                then bus.TaxId || '-' || bus.EntityName2 
                else bus.TaxId || '-' || bus.PersNameFirst || ' ' || IFNULL(bus.PersNameMiddle, '') || ' ' || bus.PersNameLast end 
                as TaxIdAndEntityName from Recipient r INNER JOIN Filer f on r.FilerId = f.id "

        Stmt += " INNER JOIN BusinessEntity bus ON bus.Id = r.RecipientEntityId WHERE f.id = " & filerId

        ' With 0 or 1 the query keeps only recipients with that CompIsSelfComp value. Any other
        ' value returns every recipient of the filer.
        If isExport = 0 Then
            Stmt += " And bus.CompIsSelfComp = 0 "
        End If
        If isExport = 1 Then
            Stmt += " AND bus.CompIsSelfComp = 1 "
        End If

        ' This uses the same sort labels and TaxId fallback as GetEmployeeByFormType, so both
        ' lists order alike for the same choice.
        If sort = "TIN" Then
            Stmt += " ORDER BY bus.TaxId"
        ElseIf sort = "First Name" Then
            Stmt += " ORDER BY bus.PersNameFirst"
        ElseIf sort = "Last Name" Then
            Stmt += " ORDER BY bus.PersNameLast"
        ElseIf sort = "Company Name" Then
            Stmt += " ORDER BY bus.EntityName2"
        Else
            Stmt += " ORDER BY bus.TaxId"
        End If
        Return Stmt
    End Function


    ' Code for Data Export
    Public Shared Function CollectRecipientsOfPayerToExport(ByVal formId As Integer) As String
        ' formId is compared with f.id, so it takes a filer id and returns one row for each of
        ' that filer's recipients. The output columns use the names PId, PName, RFIN, RName1 and
        ' RName2, which the TempExportPayer queries above read. PName example: EntityName1 "Alpha"
        ' with a NULL EntityName2 gives "Alpha " with a trailing space. The phone extensions are
        ' always empty strings, and FormType is the fixed text 'Payers_Recipients'.
        Dim Stmt As String = String.Empty

        ' PName joins EntityName1 and EntityName2 with a space; a NULL EntityName2 counts as empty.
        Stmt = "SELECT rbus.Id, pbus.Id as PId, 'Payers_Recipients' as FormType, pbus.TaxId as PFIN, 
                pbus.EntityName1 || ' ' || IFNULL(pbus.EntityName2, '') as PName, 
	            pbus.AddressStreetLine1 as PAddress1, pbus.AddressStreetLine2 as PAddress2, 
	            pbus.AddressCity as PCity, pbus.AddressStateOrProvince as PState, 
	            pbus.AddressPostalCode as PZip, pbus.Phone as PPhone, '' as PPhoneExt, rbus.TaxId as RFIN, 
       	        rbus.PersNameFirst as RName1, rbus.PersNameLast as RName2, rbus.EMail as REmail, 
	            rbus.AddressStreetLine1 as RAddress1, rbus.AddressStreetLine2 as RAddress2, 
	            rbus.AddressCity as RCity, rbus.addressStateOrProvince as RState, 
	            rbus.AddressCountryCode as RCountry, rbus.AddressPostalCode as RZip, rbus.Phone as RPhone, 
       	        '' as RPhoneExt, rbus.ControlId as RAccountNo, rbus.EntityName2 as RcompName  
                FROM BusinessEntity rbus INNER JOIN
                         Recipient r ON r.RecipientEntityId = rbus.id INNER JOIN
                         Filer f ON r.FilerId = f.Id INNER JOIN
                         BusinessEntity pbus ON f.FilerEntityId = pbus.Id    
                         WHERE f.id = " & formId
        Return Stmt
    End Function

    ' Code for Data Export
    Public Shared Function CollectRecipientsToExport(ByVal formId As Integer) As String
        Dim Stmt As String = String.Empty

        ' This has the same columns and joins as CollectRecipientsOfPayerToExport, but here formId
        ' is compared with r.id. The rows are therefore for that one recipient, each carrying its
        ' filer's payer details. Keeping both column lists the same lets their results be handled
        ' by the same code.
        Stmt = "SELECT rbus.Id, pbus.Id as PId, 'Payers_Recipients' as FormType, pbus.TaxId as PFIN, 
                pbus.EntityName1 || ' ' || IFNULL(pbus.EntityName2, '') as PName, 
	            pbus.AddressStreetLine1 as PAddress1, pbus.AddressStreetLine2 as PAddress2, 
	            pbus.AddressCity as PCity, pbus.AddressStateOrProvince as PState, 
	            pbus.AddressPostalCode as PZip, pbus.Phone as PPhone, '' as PPhoneExt, rbus.TaxId as RFIN, 
       	        rbus.PersNameFirst as RName1, rbus.PersNameLast as RName2, rbus.EMail as REmail, 
	            rbus.AddressStreetLine1 as RAddress1, rbus.AddressStreetLine2 as RAddress2, 
	            rbus.AddressCity as RCity, rbus.addressStateOrProvince as RState, 
	            rbus.AddressCountryCode as RCountry, rbus.AddressPostalCode as RZip, rbus.Phone as RPhone, 
       	        '' as RPhoneExt, rbus.ControlId as RAccountNo, rbus.EntityName2 as RcompName  
                FROM BusinessEntity rbus INNER JOIN
                         Recipient r ON r.RecipientEntityId = rbus.id INNER JOIN
                         Filer f ON r.FilerId = f.Id INNER JOIN
                         BusinessEntity pbus ON f.FilerEntityId = pbus.Id    
                         WHERE r.id = " & formId
        Return Stmt
    End Function

End Class
