Partial Public Class QueryBuilder

    ''' <summary>
    ''' Master Database Report, payer list: every payer of vwFilers by name; TaxId stays encrypted.
    ''' </summary>
    Public Shared Function GetPayerListReport() As String
        Return "SELECT * FROM vwFilers ORDER BY name1, location;"
    End Function

    ''' <summary>
    ''' Master Database Report, payee list: every recipient with its payer, by payer and name; R_SSN
    ''' stays encrypted.
    ''' </summary>
    Public Shared Function GetPayeeListReport() As String
        Return "SELECT f.Id AS COMPFEDID, f.name1 AS P_NAME, f.location AS Location, r.Id AS PERSID, " & RecipientReportColumns & "
                FROM vwFilers f INNER JOIN vwRecipients r ON r.FilerId = f.Id
                ORDER BY f.name1, f.Id, R_LNAME, R_FNAME, R_NAME2;"
    End Function

    ''' <summary>
    ''' Parameter @FilerId. Payer/Recipient Report: the payer with each of its recipients (one row
    ''' without recipients), in the order of sort: "First Name", "Last Name", "Company Name", else
    ''' entry order (a "TIN" order needs the decrypted R_SSN). FEDERALID and R_SSN stay encrypted.
    ''' </summary>
    Public Shared Function GetPayerRecipientReport(ByVal sort As String) As String
        Dim order As String
        Select Case sort
            Case "First Name"
                order = "R_FNAME, R_LNAME"
            Case "Last Name"
                order = "R_LNAME, R_FNAME"
            Case "Company Name"
                order = "R_NAME2"
            Case Else
                order = "PERSID"
        End Select
        Return "SELECT f.Id AS COMPFEDID, f.name1 AS P_NAME, r.Id AS PERSID, " & RecipientReportColumns & ",
                f.name2 AS P_NAME2, f.location AS Location, f.TaxId AS FEDERALID, f.address1 AS P_ADDRLN1, f.address2 AS P_ADDRLN2,
                f.city AS FilerCity, f.state AS FilerState, f.CountryCode || ',  ' || f.zip AS FilerZip, f.Phone, f.contactname AS ContactName
                FROM vwFilers f LEFT OUTER JOIN vwRecipients r ON r.FilerId = f.Id
                WHERE f.Id = @FilerId ORDER BY " & order & ";"
    End Function

    Private Const RecipientReportColumns As String = "r.TaxId AS R_SSN, r.PersNameFirst AS R_FNAME, r.PersNameMiddle AS R_MNAME,
                r.PersNameLast AS R_LNAME, r.PersNameSuffix AS R_SUFFIX, r.EntityName2 AS R_NAME2,
                r.AddressStreetLine1 AS RecAddress1, r.AddressStreetLine2 AS RecAddress2, r.AddressCity AS RecCity,
                r.AddressStateOrProvince AS RecState, r.AddressCountryCode || ',  ' || r.AddressPostalCode AS RecZip,
                r.Phone AS RecPhone, r.EMail AS RecEmail"

    ''' <summary>
    ''' Parameters @FilerId and @RecipientId (0 for every recipient). Summary Report: the payer's
    ''' forms of a form type (its menu text) that are not void, from viewForm&lt;form&gt;PerRecipientPerFiler.
    ''' </summary>
    Public Shared Function GetSummaryReport(ByVal formType As String) As String
        Return "SELECT * FROM viewForm" & formType.Replace("-", "") & "PerRecipientPerFiler
                WHERE COMPFEDID = @FilerId AND (@RecipientId = 0 OR PERSID = @RecipientId) AND IFNULL(IsVoid, 0) = 0;"
    End Function

    ''' <summary>
    ''' Same parameters as GetSummaryReport. The continuation page of a 1095-B (Part IV lines 29-40),
    ''' else of a 1095-C (Part III lines 23-34), the only forms with one: the forms whose first
    ''' continuation line is filled, with the continuation lines only.
    ''' </summary>
    Public Shared Function GetSummaryContinuationReport(ByVal formType As String) As String
        Dim form1095B As Boolean = formType = "1095-B"
        Dim first As Integer = If(form1095B, 29, 23)
        Dim columns = Enumerable.Range(first, 12).SelectMany(AddressOf CoveredLineColumns)
        Return "SELECT COMPFEDID, P_NAME, FEDERALID, PERSID, R_SSN, R_FNAME, R_LNAME, R_NAME2, " & String.Join(", ", columns) & "
                FROM viewForm" & If(form1095B, "1095B", "1095C") & "PerRecipientPerFiler
                WHERE COMPFEDID = @FilerId AND (@RecipientId = 0 OR PERSID = @RecipientId) AND IFNULL(IsVoid, 0) = 0
                AND (IFNULL(L" & first & "_FirstName, '') <> '' OR IFNULL(L" & first & "_LastName, '') <> '' OR IFNULL(L" & first & "_TIN, '') <> '');"
    End Function

    ''' <summary>
    ''' Parameter @FilerId. Totals Report of a form type other than W-2 (whose totals are the W-3's,
    ''' GetW3DataForPrint): the payer's row of IrsForm&lt;form&gt;Totals, sums of its finished forms.
    ''' The 1095 forms have no totals (their edition has no Totals Report): no row.
    ''' </summary>
    Public Shared Function GetTotalsReport(ByVal formType As String) As String
        If formType.StartsWith("1095") Then Return "SELECT * FROM vwFilers WHERE 0;"
        Return "SELECT * FROM IrsForm" & formType.Replace("-", "") & "Totals WHERE Id = @FilerId;"
    End Function

End Class
