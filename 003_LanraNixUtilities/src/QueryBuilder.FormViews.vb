' Returns SQL scripts as string constants for a caller to run; nothing here opens a connection or
' keeps state, so the methods may be called in any order. Each CreateView method returns a DROP
' VIEW followed by a CREATE VIEW for one view. Both must run in that order in one batch, because
' running only the first leaves the view missing. The form views share one inner-join chain: the
' recipient business entity, Recipient, Filer, the filer business entity, lkupCountry, then one
' form data table. They reuse the same filer and recipient column aliases, and each view reads
' only base tables.
Partial Public Class QueryBuilder

#Region "CreateView"

    ''' <summary>
    ''' Builds the view over IrsFormData1099c, one row per finished form record, with the filer and
    ''' recipient names and addresses beside the form's client, account, event, debt, interest,
    ''' description, liability, fair market and void/corrected fields. Unlike the DIV, INT, MISC and
    ''' R views it has no FATCA column, and like the R, S and W2G views it has no TIN_2.
    ''' </summary>
    Public Shared Function CreateView1099C() As String
        ' The inner joins drop any form row whose recipient, filer or either business entity is
        ' missing. They also drop any recipient whose AddressCountryCode is null or has no match
        ' in lkupCountry, because the RecipientCountry join only filters and none of its columns
        ' are selected. A code matched by two lkupCountry rows would repeat the form row. ifnull
        ' turns a null EventDate into an empty string, while other nullable columns stay null.
        ' Since the WHERE keeps only IsFinished = 1, the FINISHED column is always 1 here.
        Return "Drop View viewForm1099cPerRecipientPerFiler;
            CREATE VIEW viewForm1099cPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME,
           c99.IsFinished AS FINISHED,
           FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location,
           FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
           FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity,
           FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           c99.ClientId AS ID_CLIENT, c99.AccountNumber AS ACCT_NO,
           ifnull(c99.EventDate, '') AS EventDate, c99.AmtDebt,
           c99.AmtInterest AS Interest, c99.Description1, c99.Description2, c99.IsLiable, c99.EventCode,
           c99.AmtFairMarket AS Market, c99.IsVoid, c99.IsCorrected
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
           IrsFormData1099c AS c99 ON Recipient.Id = c99.RecipientId
     WHERE (c99.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>
    ''' Builds the view over IrsFormData1099Div. The dividend, capital gain, section amount, foreign
    ''' tax, liquidation, interest and two-state columns keep their table names. ClientId,
    ''' AccountNumber, IsFATCA and IsSecondTaxIdNoted are renamed to ID_CLIENT, ACCT_NO, FATCA and
    ''' TIN_2. No date column is selected, so no ifnull default appears in this view.
    ''' </summary>
    Public Shared Function CreateView1099DIV() As String
        ' FilerZip and RecZip join the country code and postal code with a comma and two spaces,
        ' so country code US and postal code 12345 give 'US,  12345'. Under standard SQL null
        ' rules, a null in either part makes the whole value null. A recipient with no postal code
        ' therefore shows a null RecZip, not just the country. Rows are sorted by filer name, then
        ' recipient TaxId, EntityName2 and first name.
        Return "Drop View viewForm1099divPerRecipientPerFiler;
            CREATE VIEW viewForm1099divPerRecipientPerFiler AS
           SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME,
           d99.IsFinished AS FINISHED,
           FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location,
           FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
           FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity,
           FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           d99.ClientId AS ID_CLIENT, d99.AccountNumber AS ACCT_NO,
           d99.IsFATCA AS FATCA, d99.IsSecondTaxIdNoted AS TIN_2,
           d99.AmtTotalDividends, d99.AmtQualifiedDividends,
           d99.AmtTotalCapital, d99.AmtSec1250Gain, d99.AmtSec1202Gain, d99.AmtCollectibles,
           d99.AmtNonDividend, d99.AmtFederalTax, d99.AmtSection199A, d99.AmtExpenses,
           d99.AmtForeignTax, d99.CountryPossession,
           d99.AmtCashLiquidation, d99.AmtNonCashLiquidation,
           d99.AmtExemptInterest, d99.AmtBondInterest,
           d99.State1, d99.State2, d99.StateIDNo1, d99.StateIDNo2,
           d99.StateTaxWithheld1, d99.StateTaxWithheld2, d99.IsVoid, d99.IsCorrected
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
           IrsFormData1099Div AS d99 ON Recipient.Id = d99.RecipientId
     WHERE (d99.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>
    ''' Builds the view over IrsFormData1099Int. Its interest and bond columns, such as
    ''' InterestIncome, EarlyWithdrawal and BondPremium, keep their table names, and only the shared
    ''' identity fields get aliases. The column order differs from the other form views, with filer
    ''' fields first and FINISHED last, so anything reading columns by position rather than by alias
    ''' sees a different layout here.
    ''' </summary>
    Public Shared Function CreateView1099INT() As String
        ' Uses the same join chain and filter as the other form views. Only records with
        ' IsFinished = 1 appear, so FINISHED is always 1, and a recipient needs a lkupCountry
        ' match for its AddressCountryCode. PayerRTN and TaxExemptAndCUSIPNo pass through
        ' unchanged, and no column here is defaulted with ifnull.
        Return "Drop View viewForm1099intPerRecipientPerFiler;
            CREATE VIEW viewForm1099intPerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME,
           FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location,
           FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
           FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity,
           FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameMiddle AS R_MNAME,
           RecipientEntity.PersNameLast AS R_LNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           Recipient.Id AS PERSID, i99.ClientId AS ID_CLIENT,
           i99.AccountNumber AS ACCT_NO, i99.IsFATCA AS FATCA,
           i99.IsSecondTaxIdNoted AS TIN_2, i99.PayerRTN,
           i99.InterestIncome, i99.EarlyWithdrawal, i99.USSavingsAndTreas,
           i99.FederalIncome, i99.Investment,
           i99.ForeignTax, i99.ForeignOrUSpossession,
           i99.TaxExempt, i99.SpecifiedPrivate,
           i99.MarketDiscount, i99.BondPremium,
           i99.BondPremiumOnTreasury,
           i99.BondPremiumOnTaxExempt, i99.TaxExemptAndCUSIPNo,
           i99.State1, i99.State2, i99.StateIDNo1, i99.StateIDNo2,
           i99.StateTaxWithheld1, i99.StateTaxWithheld2,
           i99.IsVoid, i99.IsCorrected, i99.IsFinished AS FINISHED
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
           IrsFormData1099Int AS i99 ON Recipient.Id = i99.RecipientId
     WHERE (i99.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>
    ''' Builds the view over IrsFormData1099Misc and renames nearly every amount to a short alias.
    ''' For example, AmtRent becomes RENTS, AmtNonEeCompensation becomes NONEE_COM and
    ''' AmtTaxWithheldState01 becomes STATETX1. In the two state slots, StateCode0n maps to
    ''' P_STATEn, PayerStateCode0n to P_STATEIDn and AmtIncomeState0n to STATEINCn, with n being 1
    ''' or 2.
    ''' </summary>
    Public Shared Function CreateView1099MISC() As String
        ' R_SSN and MaskedTin are both read from RecipientEntity.TaxId with no transformation, so
        ' the two columns always hold the same value; the view itself masks nothing. The filter,
        ' joins and sort key are the same as in the other 1099 views.
        Return "Drop View viewForm1099miscPerRecipientPerFiler;
            CREATE VIEW viewForm1099miscPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.TaxId AS MaskedTin,
           RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME,
           Misc.IsFinished AS FINISHED,
           FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location,
           FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
           FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity,
           FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1,
           RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           Misc.ClientId AS ID_CLIENT, Misc.AccountNumber AS ACCT_NO,
           Misc.IsFATCA AS FATCA, Misc.IsSecondTaxIdNoted AS TIN_2,
           Misc.AmtRent AS RENTS, Misc.AmtRoyalties AS ROYALTY,
           Misc.AmtOtherIncome AS OTHER_INC, Misc.AmtFederalIncomeTaxWithheld AS FEDTX_WH,
           Misc.AmtFishingBoatProceeds AS FISH_BOAT, Misc.AmtMedicalPayments AS MED_PMTS,
           Misc.AmtNonEeCompensation AS NONEE_COM, Misc.AmtSubstitutePayInLieuDivOrInt AS SUB_PMTS,
           Misc.IsSoldResaleProducts5000Plus AS DIR_SALES, Misc.AmtCropInsuranceProceeds AS CROP_INS,
           Misc.AmtExcessGoldParachutePmt AS PARACHUTE, Misc.AmtGrossProceedsPaidAttorney AS ATTORNEYPAID,
           Misc.AmtSection409ADeferrals AS Deferral409A, Misc.AmtSection409AIncome AS Income409A,
           Misc.AmtTaxWithheldState01 AS STATETX1, Misc.AmtTaxWithheldState02 AS STATETX2,
           Misc.StateCode01 AS P_STATE1, Misc.StateCode02 AS P_STATE2,
           Misc.PayerStateCode01 AS P_STATEID1, Misc.PayerStateCode02 AS P_STATEID2,
           Misc.AmtIncomeState01 AS STATEINC1, Misc.AmtIncomeState02 AS STATEINC2,
           Misc.IsVoid, Misc.IsCorrected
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
           IrsFormData1099Misc AS Misc ON Recipient.Id = Misc.RecipientId
     WHERE (Misc.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>
    ''' Builds the view over IrsFormData1099R with distribution amounts, codes, percentages, the
    ''' first Roth year, and two state and two local slots. Each state slot gives tax withheld,
    ''' state, identifier and distribution; each local slot gives tax withheld, locality and
    ''' distribution. It includes FATCA but has no TIN_2 column.
    ''' </summary>
    Public Shared Function CreateView1099R() As String
        ' ifnull maps a null PaymentDate to an empty string, so a reader sees '' rather than null
        ' for a missing date. Every other column, including the amounts, stays null when the table
        ' holds null. The IsFinished = 1 filter makes FINISHED constant at 1.
        Return "Drop View viewForm1099rPerRecipientPerFiler;
            CREATE VIEW viewForm1099rPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME,
           FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location,
           FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
           FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity,
           FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.TaxId AS R_SSN, Recipient.Id AS PERSID,
           r99.ClientId AS ID_CLIENT, r99.IsFinished AS FINISHED,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           r99.AccountNumber AS ACCT_NO, r99.IsFATCA AS FATCA, ifnull(r99.PaymentDate, '') AS PaymentDate, 
           r99.AmtGrossDistribution, r99.AmtTaxable, r99.IsNotDetermined, r99.IsTotalDistribution,
           r99.AmtCapitalGain, r99.AmtFederalTax, r99.AmtInsurance, r99.AmtSecurities,
           r99.DistributionCode, r99.IsIRASEPSIMPLE, r99.AmtOther, r99.PercentOther,
           r99.YourPercentage, r99.AmtTotalContribution, r99.AmtToIRR, r99.FirstYearOfRoth,
           r99.StateTaxWithheld1, r99.StateTaxWithheld2, r99.State1, r99.State2, r99.StateIdNo1, r99.StateIdNo2,
           r99.StateDistribution1, r99.StateDistribution2, r99.LocalTaxWithheld1, r99.LocalTaxWithheld2,
           r99.Local1, r99.Local2, r99.LocalDistribution1, r99.LocalDistribution2,
           r99.IsVoid, r99.IsCorrected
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
           IrsFormData1099R AS r99 ON Recipient.Id = r99.RecipientId
     WHERE (r99.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>
    ''' Builds the view over IrsFormData1099S with the closing date, gross proceeds, three
    ''' description lines, the services and foreigner flags and the real estate tax. It has neither
    ''' FATCA nor TIN_2. FEDERALID comes second in the column list, but the aliases match the other
    ''' form views.
    ''' </summary>
    Public Shared Function CreateView1099S() As String
        ' ClosingDate goes through ifnull, so a missing date comes back as an empty string instead
        ' of null. The lkupCountry join filters as in the other form views: a recipient whose
        ' country code is null or absent from lkupCountry has no rows here, even with finished
        ' forms.
        Return "Drop View viewForm1099sPerRecipientPerFiler;
            CREATE VIEW viewForm1099sPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.TaxId AS FEDERALID,
           FilerEntity.EntityName1 AS P_NAME,
           FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
           FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity,
           FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           RecipientEntity.EntityName2 AS R_NAME2, Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           s99.IsFinished AS FINISHED, s99.ClientId AS ID_CLIENT, s99.AccountNumber AS ACCT_NO,
           ifnull(s99.ClosingDate, '') AS ClosingDate, s99.AmtGrossProceeds,
           s99.Description1, s99.Description2, s99.Description3,
           s99.IsServices, s99.IsForeigner, s99.AmtRealEstateTax,
           s99.IsVoid, s99.IsCorrected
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
           IrsFormData1099S AS s99 ON Recipient.Id = s99.RecipientId
     WHERE (s99.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>
    ''' Builds the view over IrsFormDataW2g. It is the only form view without an ACCT_NO column, and
    ''' like the 1099-C and 1099-S views it has no FATCA or TIN_2. Its winnings and federal tax
    ''' amounts lose the Amt prefix: AmtReportWinnings becomes ReportWinnings, AmtWagerWinnings
    ''' becomes WagerWinnings and AmtFederalTax becomes FederalTax. State and local data are single,
    ''' unnumbered columns.
    ''' </summary>
    Public Shared Function CreateViewW2G() As String

        ' DateWon passes through ifnull, so a null date becomes an empty string. Only records with
        ' IsFinished = 1 are kept. They are ordered by filer name, recipient TaxId, EntityName2
        ' and first name, the same sort key as the 1099 views.
        Return "DROP VIEW viewFormW2gPerRecipientPerFiler;
            CREATE VIEW viewFormW2gPerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
            RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
            RecipientEntity.PersNameFirst AS R_FNAME, w2g.IsFinished AS FINISHED,
            FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location,
            FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
            FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity,
            FilerEntity.AddressStateOrProvince AS FilerState, 
            FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
            FilerEntity.Phone, RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID,
            RecipientEntity.AddressStreetLine1 AS RecAddress1,
            RecipientEntity.AddressStreetLine2 AS RecAddress2,
            RecipientEntity.AddressCity AS RecCity,
            RecipientEntity.AddressStateOrProvince AS RecState,
            RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
            RecipientEntity.PersNameMiddle AS R_MNAME,
            RecipientEntity.PersNameSuffix AS R_SUFFIX, w2g.ClientId AS ID_CLIENT,
            w2g.AmtReportWinnings AS ReportWinnings,
            ifnull(w2g.DateWon, '') AS DateWon,
            w2g.WagerType, w2g.AmtFederalTax AS FederalTax,
            w2g.TransactionName, w2g.RaceName, w2g.AmtWagerWinnings AS WagerWinnings,
            w2g.CashierNumber, w2g.WindowNumber, w2g.FirstId, w2g.SecondId,
            w2g.StateName, w2g.StateId, w2g.StateWinnings, w2g.StateTaxWithheld,
            w2g.LocalWinnings, w2g.LocalTaxWithheld, w2g.LocalName,
            w2g.IsVoid, w2g.IsCorrected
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
            IrsFormDataW2g AS w2g ON Recipient.Id = w2g.RecipientId
        WHERE (w2g.IsFinished = 1) 
        ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>
    ''' Builds the view over IrsFormDataW2 with wages, withholdings, tips and benefits. It also
    ''' carries four code, amount and year sets labelled A to D, three other lines, two state slots
    ''' and two local slots. ACCT_NO is fed from ControlNo rather than an account number. The column
    ''' list ends with IsEFile where the other form views end with IsCorrected.
    ''' </summary>
    Public Shared Function CreateViewW2() As String

        ' No R_NAME2 column is selected, so this sort key is only filer name, recipient TaxId and
        ' first name. An R_NAME2 sort key would need that alias defined in the SELECT first.
        ' Recipients sharing a TaxId and first name therefore have no defined order relative to
        ' each other. The null handling and the IsFinished = 1 filter match the other form views,
        ' with no ifnull applied.
        Return "Drop View viewFormW2PerRecipientPerFiler;
            CREATE VIEW viewFormW2PerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone, RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           W2.IsFinished AS FINISHED, W2.ClientId AS ID_CLIENT, W2.ControlNo AS ACCT_NO,
           W2.AmtWages AS Wages, W2.AmtFedIncomeTWH AS FEDTX_WH, W2.AmtSSWages AS SS_WAGES,
           W2.AmtSSTWH AS SSTX_WH, W2.AmtMedicareWagesTips AS MED_WAGES,
           W2.AmtMedicareTWH AS MEDTX_WH, W2.AmtSSTips AS SS_TIPS, W2.AmtAllocatedTips AS ALLOC_TIPS,
           W2.AmtDependentCareBenefits AS DEP_BENF, W2.AmtNonqualifiedPlans AS NON_PLAN,
           W2.VerificationCode,
           W2.CodeA, W2.CodeB, W2.CodeC, W2.CodeD, W2.AmtA, W2.AmtB, W2.AmtC, W2.AmtD,
           W2.CodeAyear, W2.CodeBYear, W2.CodeCYear, W2.CodeDYear,
           W2.IsStatutoryEmployee, W2.IsRetirementPlan, W2.IsThirdPartySickPay,
           W2.OtherLine1, W2.OtherAmtLine1, W2.OtherLine2, W2.OtherAmtLine2,
           W2.OtherLine3, W2.OtherAmtLine3, W2.StateCode1, W2.StateCode2,
           W2.StateId1, W2.StateId2,
           W2.AmtStateWages1, W2.AmtStateWages2, W2.AmtStateIncome1, W2.AmtStateIncome2,
           W2.AmtLocalWages1, W2.AmtLocalWages2, W2.AmtLocalIncome1, W2.AmtLocalIncome2,
           W2.LocalityName1, W2.LocalityName2, W2.IsVoid, W2.IsEFile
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
           IrsFormDataW2 AS W2 ON Recipient.Id = W2.RecipientId
        WHERE (W2.IsFinished = 1) 
        ORDER BY P_NAME, R_SSN, R_FNAME;"
    End Function

    ''' <summary>
    ''' Builds vwFilers, which joins each Filer to its business entity with no filter and no sort
    ''' order. Unlike the form views, country code and postal code stay in separate columns,
    ''' CountryCode and zip. Payer kind, employer kind, contact name, contact email and fax are
    ''' included. A filer whose FilerEntityId matches no BusinessEntity row is left out by the inner
    ''' join.
    ''' </summary>
    Public Shared Function CreateViewFilers() As String
        ' The column names here are short lowercase aliases such as name1, address1, city and zip,
        ' plus Type and Kind, not the P_ prefixed names of the form views. Code that reads both
        ' kinds of view cannot assume one naming scheme. Filer.Id is exposed as plain Id.
        Return "DROP VIEW vwFilers;
        CREATE VIEW vwFilers AS
            SELECT Filer.Id,
           BusinessEntity.TaxId,
           BusinessEntity.EntityName1 AS name1,
           BusinessEntity.EntityName2 AS name2,
           BusinessEntity.AddressStreetLine1 AS address1,
           BusinessEntity.AddressStreetLine2 AS address2,
           BusinessEntity.AddressCity AS city,
           BusinessEntity.AddressStateOrProvince AS state,
           businessEntity.AddressCountryCode AS CountryCode,
           BusinessEntity.AddressPostalCode AS zip,
           BusinessEntity.CompOfficeCode AS location,
           BusinessEntity.CompKindOfPayer AS Type,
           BusinessEntity.CompKindOfEmployer AS Kind,
           BusinessEntity.CompContactName AS contactname,
           BusinessEntity.Phone,
           BusinessEntity.CompContactEmail,
           BusinessEntity.Fax AS EmployerFaxNum
      FROM Filer
           INNER JOIN
           BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id;"
    End Function
#End Region
    ''' <summary>
    ''' Returns a cleanup script that deletes the rows of lkupEinValidPrefix whose EinPrefix is '69'
    ''' or '70'; rows with any other prefix are untouched. Running it again deletes nothing and
    ''' raises no error, so it can be repeated. As with the view scripts, the two statements are
    ''' separated by semicolons and must be run as one batch to take full effect.
    ''' </summary>
    Public Shared Function UpdateEINlist() As String
        ' Each DELETE stands alone: if the first matches no rows, the second still runs and
        ' removes its own matches.
        Return "DELETE FROM lkupEinValidPrefix WHERE EinPrefix = '69';
               DELETE FROM lkupEinValidPrefix WHERE EinPrefix = '70';"
    End Function
End Class
