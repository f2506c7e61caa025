-- Schema and seed data of a new LanraNix tax database (SQLite), tax year 2018.
-- Run once, as one script, on an empty database file. Every object is created in its final shape,
-- so the start-up probes of QueryBuilder find nothing to migrate. The CREATE TABLE texts of the
-- tables QueryBuilder rebuilds, and the SQL of the views it defines, are taken from QueryBuilder.

-- ----------------------------------------------------------------------
-- Payers, recipients and their names and addresses
-- ----------------------------------------------------------------------
CREATE TABLE BusinessEntity (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    EntityName1            VARCHAR (75)    COLLATE NOCASE,
    EntityName2            VARCHAR (75)    COLLATE NOCASE,
    EntityType             VARCHAR (20)    COLLATE NOCASE,
    Description            VARCHAR (200)   COLLATE NOCASE,
    AddressStreetLine1     VARCHAR (75)    COLLATE NOCASE,
    AddressStreetLine2     VARCHAR (75)    COLLATE NOCASE,
    AddressCity            VARCHAR (50)    COLLATE NOCASE,
    AddressStateOrProvince VARCHAR (50)    COLLATE NOCASE,
    AddressPostalCode      VARCHAR (20)    COLLATE NOCASE,
    AddressCountryCode     VARCHAR (2)     COLLATE NOCASE,
    Phone                  VARCHAR (20)    COLLATE NOCASE,
    Fax                    VARCHAR (20)    COLLATE NOCASE,
    EMail                  VARCHAR (100)   COLLATE NOCASE,
    TaxId                  VARCHAR (200)   COLLATE NOCASE,
    IsTaxIdSSN             BIT,
    CompOfficeCode         VARCHAR (4)     COLLATE NOCASE,
    CompContactName        VARCHAR (75)    COLLATE NOCASE,
    CompContactEmail       VARCHAR (100)   COLLATE NOCASE,
    CompKindOfPayer        VARCHAR (20)    COLLATE NOCASE,
    CompKindOfEmployer     VARCHAR (20)    COLLATE NOCASE,
    CompIsSelfComp         BIT,
    PersNameLast           VARCHAR (50)    COLLATE NOCASE,
    PersNameFirst          VARCHAR (50)    COLLATE NOCASE,
    PersNameMiddle         VARCHAR (50)    COLLATE NOCASE,
    PersNameSuffix         VARCHAR (10)    COLLATE NOCASE,
    ControlId              VARCHAR (20)    COLLATE NOCASE,
    StateId                VARCHAR (20)    COLLATE NOCASE);

CREATE TABLE BusinessEntityNote (
    Id               INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    BusinessEntityId INTEGER         NOT NULL REFERENCES BusinessEntity (Id),
    Note             VARCHAR (4000)  COLLATE NOCASE);

CREATE TABLE Filer (
    Id            INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    FilerEntityId INTEGER         NOT NULL REFERENCES BusinessEntity (Id));

CREATE TABLE Recipient (
    Id                   INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientEntityId    INTEGER         NOT NULL REFERENCES BusinessEntity (Id),
    FilerId              INTEGER         NOT NULL REFERENCES Filer (Id),
    FilerRecipientNumber VARCHAR (20)    COLLATE NOCASE);

CREATE INDEX IX_FK_FilerBusinessEntity ON Filer (FilerEntityId);
CREATE INDEX IX_FK_RecipientFiler ON Recipient (FilerId);
CREATE INDEX IX_FK_RecipientBusinessEntity ON Recipient (RecipientEntityId);

-- ----------------------------------------------------------------------
-- Form tables (one row per form)
-- ----------------------------------------------------------------------
CREATE TABLE IrsFormData1098 (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    AmtMortgageInterest    DECIMAL (13, 2),
    AmtOutstanding         DECIMAL (13, 2),
    OriginationDate        DATE            COLLATE NOCASE,
    AmtOverPaid            DECIMAL (13, 2),
    AmtInsurance           DECIMAL (13, 2),
    AmtPointPaid           DECIMAL (13, 2),
    IsSameAddress          BIT             NOT NULL,
    PropertyAddress1       NCHAR (39)      COLLATE NOCASE,
    PropertyAddress2       NCHAR (39)      COLLATE NOCASE,
    PropertyAddress3       NCHAR (39)      COLLATE NOCASE,
    PropertyDesc1          NCHAR (39)      COLLATE NOCASE,
    PropertyDesc2          NCHAR (39)      COLLATE NOCASE,
    PropertyDesc3          NCHAR (39)      COLLATE NOCASE,
    PropertyDesc4          NCHAR (39)      COLLATE NOCASE,
    NumberOfMortgage       INT,
    Other1                 NCHAR (39)      COLLATE NOCASE,
    Other2                 NCHAR (39)      COLLATE NOCASE,
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData1098Recipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData1098Recipient ON IrsFormData1098 (RecipientId);

CREATE TABLE IrsFormData1098E (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    AmtLoanInterest        DECIMAL (13, 2),
    IsFeeIncluded          BIT             NOT NULL,
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData1098ERecipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData1098ERecipient ON IrsFormData1098E (RecipientId);

CREATE TABLE IrsFormData1098t (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    IsSolicitedTIN         BIT             NOT NULL,
    ServiceProvider        NCHAR (20)      COLLATE NOCASE,
    AmtTuition             DECIMAL (13, 2),
    AmtRelatedExpenses     DECIMAL (13, 2),
    IsReportMethod         BIT             NOT NULL,
    AmtAdjustments         DECIMAL (13, 2),
    AmtGrants              DECIMAL (13, 2),
    AmtAdjustPriorYear     DECIMAL (13, 2),
    IsAcademicPeriod       BIT             NOT NULL,
    IsHalfTime             BIT             NOT NULL,
    IsGraduate             BIT             NOT NULL,
    AmtRefund              DECIMAL (13, 2),
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData1098tRecipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData1098tRecipient ON IrsFormData1098t (RecipientId);

CREATE TABLE IrsFormData1099A (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    AcquisitionDate        DATE            COLLATE NOCASE,
    AmtBalance             DECIMAL (13, 2),
    AmtFairMarket          DECIMAL (13, 2),
    IsLiable               BIT             NOT NULL,
    Description1           NCHAR (39)      COLLATE NOCASE,
    Description2           NCHAR (39)      COLLATE NOCASE,
    Description3           NCHAR (39)      COLLATE NOCASE,
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData1099ARecipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData1099ARecipient ON IrsFormData1099A (RecipientId);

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

CREATE TABLE IrsFormData1099c (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    EventDate              DATE            COLLATE NOCASE,
    AmtDebt                DECIMAL (13, 2),
    AmtInterest            DECIMAL (13, 2),
    Description1           NCHAR (39)      COLLATE NOCASE,
    Description2           NCHAR (39)      COLLATE NOCASE,
    IsLiable               BIT             NOT NULL,
    EventCode              NCHAR (1)       COLLATE NOCASE,
    AmtFairMarket          DECIMAL (13, 2),
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData1099cRecipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData1099cRecipient ON IrsFormData1099c (RecipientId);

CREATE TABLE IrsFormData1099Cap (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    DateOfSale             DATE            COLLATE NOCASE,
    AmtAggregate           DECIMAL (13, 2),
    NumberOfShares         INT,
    StockClass             NCHAR (39)      COLLATE NOCASE,
    Description1           NCHAR (39)      COLLATE NOCASE,
    Description2           NCHAR (39)      COLLATE NOCASE,
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData1099CapRecipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData1099CapRecipient ON IrsFormData1099Cap (RecipientId);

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
CREATE INDEX IX_FK_IrsFormData1099INTRecipient ON IrsFormData1099Int (RecipientId);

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
CREATE INDEX IX_FK_IrsForm1099Misc_FilerRecipient ON IrsFormData1099Misc (RecipientId);
CREATE INDEX IX_FK_IrsForm1099Misc_IrsForm1096 ON IrsFormData1099Misc (IrsForm1096Id);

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

CREATE TABLE IrsFormData1099Patr (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    IsSecondTaxIdNoticed   BIT             NOT NULL,
    AmtPatronage           DECIMAL (13, 2),
    AmtNonPatronage        DECIMAL (13, 2),
    AmtPerUnit             DECIMAL (13, 2),
    AmtFederalTax          DECIMAL (13, 2),
    AmtRedemption          DECIMAL (13, 2),
    AmtDomestic            DECIMAL (13, 2),
    AmtInvestment          DECIMAL (13, 2),
    AmtWorkCredit          DECIMAL (13, 2),
    AmtAdjustment          DECIMAL (13, 2),
    AmtOtherCredits        DECIMAL (13, 2),
    OtherCredits           NCHAR (39)      COLLATE NOCASE,
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData1099PatrRecipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData1099PatrRecipient ON IrsFormData1099Patr (RecipientId);

CREATE TABLE IrsFormData1099Q (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    AmtGrossDistribution   DECIMAL (13, 2),
    AmtEarnings            DECIMAL (13, 2),
    AmtBasis               DECIMAL (13, 2),
    IsTrustee              BIT             NOT NULL,
    IsPrivate              BIT             NOT NULL,
    IsState                BIT             NOT NULL,
    IsCoverdell            BIT             NOT NULL,
    IsBeneficiary          BIT             NOT NULL,
    AmtFairMarket          DECIMAL (13, 2),
    DistributionCode       NCHAR (2)       COLLATE NOCASE,
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData1099QRecipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData1099QRecipient ON IrsFormData1099Q (RecipientId);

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
CREATE INDEX IX_FK_IrsFormData1099RRecipient ON IrsFormData1099R (RecipientId);

CREATE TABLE IrsFormData1099S (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    ClosingDate            DATE            COLLATE NOCASE,
    AmtGrossProceeds       DECIMAL (13, 2),
    Description1           NCHAR (39)      COLLATE NOCASE,
    Description2           NCHAR (39)      COLLATE NOCASE,
    Description3           NCHAR (39)      COLLATE NOCASE,
    IsServices             BIT             NOT NULL,
    IsForeigner            BIT             NOT NULL,
    AmtRealEstateTax       DECIMAL (13, 2),
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData1099SRecipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData1099SRecipient ON IrsFormData1099S (RecipientId);

CREATE TABLE IrsFormData1099Sa (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    AmtGrossDistribution   DECIMAL (13, 2),
    AmtEarnings            DECIMAL (13, 2),
    DistributionCode       NCHAR (2)       COLLATE NOCASE,
    AmtFairMarket          DECIMAL (13, 2),
    IsHSA                  BIT             NOT NULL,
    IsArcherMSA            BIT             NOT NULL,
    IsMaMSA                BIT             NOT NULL,
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData1099SaRecipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData1099SaRecipient ON IrsFormData1099Sa (RecipientId);

CREATE TABLE IrsFormData3921 (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    DateGranted            DATE            COLLATE NOCASE,
    DateExercised          DATE            COLLATE NOCASE,
    AmtExercisePrice       DECIMAL (13, 2),
    AmtFairMarket          DECIMAL (13, 2),
    NumberOfShares         INT,
    PropertyDesc1          NCHAR (39)      COLLATE NOCASE,
    PropertyDesc2          NCHAR (39)      COLLATE NOCASE,
    PropertyDesc3          NCHAR (39)      COLLATE NOCASE,
    PropertyDesc4          NCHAR (39)      COLLATE NOCASE,
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData3921Recipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData3921Recipient ON IrsFormData3921 (RecipientId);

CREATE TABLE IrsFormData3922 (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    DateGranted            DATE            COLLATE NOCASE,
    DateExercised          DATE            COLLATE NOCASE,
    AmtFMVGrant            DECIMAL (13, 2),
    AmtFMVExercise         DECIMAL (13, 2),
    AmtExercisePrice       DECIMAL (13, 2),
    NumberOfShares         INT,
    DateTransferred        DATE            COLLATE NOCASE,
    AmtDeterminedOption    DECIMAL (13, 2),
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData3922Recipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData3922Recipient ON IrsFormData3922 (RecipientId);

CREATE TABLE IrsFormData5498 (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    AmtIraContributions    DECIMAL (13, 2),
    AmtRollover            DECIMAL (13, 2),
    AmtRothIraConversion   DECIMAL (13, 2),
    AmtRecharacterized     DECIMAL (13, 2),
    AmtFairMarket          DECIMAL (13, 2),
    AmtLifeInsurance       DECIMAL (13, 2),
    IsIRA                  BIT             NOT NULL,
    IsSEP                  BIT             NOT NULL,
    IsSIMPLE               BIT             NOT NULL,
    IsRothIRA              BIT             NOT NULL,
    AmtSEP                 DECIMAL (13, 2),
    AmtSIMPLE              DECIMAL (13, 2),
    AmtRothIRA             DECIMAL (13, 2),
    IsRMD                  BIT             NOT NULL,
    DateRMD                DATE            COLLATE NOCASE,
    AmtRMD                 DECIMAL (13, 2),
    AmtPostponed           DECIMAL (13, 2),
    YearPostponed          INT,
    CodePostponed          NCHAR (10)      COLLATE NOCASE,
    AmtRepayments          DECIMAL (13, 2),
    CodeRepayments         NCHAR (2)       COLLATE NOCASE,
    AmtAssetFairMarket     DECIMAL (13, 2),
    CodeAsset              NCHAR (2)       COLLATE NOCASE,
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData5498Recipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData5498Recipient ON IrsFormData5498 (RecipientId);

CREATE TABLE IrsFormData5498Esa (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    IrsForm1096Id          INT,
    RecipientIrsFormDataId INT,
    AccountNumber          NCHAR (20)      COLLATE NOCASE,
    AmtESA                 DECIMAL (13, 2),
    AmtRollover            DECIMAL (13, 2),
    IsVoid                 BIT             NOT NULL,
    IsCorrected            BIT             NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BIT             NOT NULL,
    ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                BIT             NOT NULL,
    IsFinished             BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData5498EsaRecipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData5498EsaRecipient ON IrsFormData5498Esa (RecipientId);

CREATE TABLE IrsFormData5498Sa (
    Id                         INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId                INTEGER         NOT NULL,
    IrsForm1096Id              INT,
    RecipientIrsFormDataId     INT,
    AccountNumber              NCHAR (20)      COLLATE NOCASE,
    AmtTotalContributions      DECIMAL (13, 2),
    AmtContributionCurrentYear DECIMAL (13, 2),
    AmtContributionNextYear    DECIMAL (13, 2),
    AmtRollover                DECIMAL (13, 2),
    AmtFairMarket              DECIMAL (13, 2),
    IsHSA                      BIT             NOT NULL,
    IsArcherMSA                BIT             NOT NULL,
    IsMaMSA                    BIT             NOT NULL,
    IsVoid                     BIT             NOT NULL,
    IsCorrected                BIT             NOT NULL,
    TaxYear                    INT             NOT NULL,
    IsPrinted                  BIT             NOT NULL,
    ClientId                   NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                    BIT             NOT NULL,
    IsFinished                 BIT             NOT NULL,
    CONSTRAINT FK_IrsFormData5498SaRecipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormData5498SaRecipient ON IrsFormData5498Sa (RecipientId);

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

CREATE TABLE IrsFormDataW2 (
    Id                       INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId              INTEGER         NOT NULL,
    RecipientIrsFormDataId   INT,
    ControlNo                NCHAR (20)      COLLATE NOCASE,
    AmtWages                 DECIMAL (13, 2),
    AmtFedIncomeTWH          DECIMAL (13, 2),
    AmtSSWages               DECIMAL (13, 2),
    AmtSSTWH                 DECIMAL (13, 2),
    AmtMedicareWagesTips     DECIMAL (13, 2),
    AmtMedicareTWH           DECIMAL (13, 2),
    AmtSSTips                DECIMAL (13, 2),
    AmtAllocatedTips         DECIMAL (13, 2),
    AmtDependentCareBenefits DECIMAL (13, 2),
    AmtNonqualifiedPlans     DECIMAL (13, 2),
    VerificationCode         NCHAR (19)      COLLATE NOCASE,
    CodeA                    NCHAR (2)       COLLATE NOCASE,
    CodeB                    NCHAR (2)       COLLATE NOCASE,
    CodeC                    NCHAR (2)       COLLATE NOCASE,
    CodeD                    NCHAR (2)       COLLATE NOCASE,
    AmtA                     DECIMAL (13, 2),
    AmtB                     DECIMAL (13, 2),
    AmtC                     DECIMAL (13, 2),
    AmtD                     DECIMAL (13, 2),
    CodeAyear                NCHAR (4)       COLLATE NOCASE,
    CodeBYear                NCHAR (4)       COLLATE NOCASE,
    CodeCYear                NCHAR (4)       COLLATE NOCASE,
    CodeDYear                NCHAR (4)       COLLATE NOCASE,
    IsStatutoryEmployee      BIT             NOT NULL,
    IsRetirementPlan         BIT             NOT NULL,
    IsThirdPartySickPay      BIT             NOT NULL,
    OtherLine1               NCHAR (20)      COLLATE NOCASE,
    OtherAmtLine1            DECIMAL (13, 2),
    OtherLine2               NCHAR (20)      COLLATE NOCASE,
    OtherAmtLine2            DECIMAL (13, 2),
    OtherLine3               NCHAR (20)      COLLATE NOCASE,
    OtherAmtLine3            DECIMAL (13, 2),
    StateCode1               NCHAR (2)       COLLATE NOCASE,
    StateCode2               NCHAR (2)       COLLATE NOCASE,
    StateId1                 NCHAR (20)      COLLATE NOCASE,
    StateId2                 NCHAR (20)      COLLATE NOCASE,
    AmtStateWages1           DECIMAL (13, 2),
    AmtStateWages2           DECIMAL (13, 2),
    AmtStateIncome1          DECIMAL (13, 2),
    AmtStateIncome2          DECIMAL (13, 2),
    AmtLocalWages1           DECIMAL (13, 2),
    AmtLocalWages2           DECIMAL (13, 2),
    AmtLocalIncome1          DECIMAL (13, 2),
    AmtLocalIncome2          DECIMAL (13, 2),
    LocalityName1            NCHAR (20)      COLLATE NOCASE,
    LocalityName2            NCHAR (20)      COLLATE NOCASE,
    IsVoid                   BIT             NOT NULL,
    TaxYear                  INT             NOT NULL,
    IsPrinted                BIT             NOT NULL,
    ClientId                 NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                  BIT             NOT NULL,
    IsFinished               BIT             NOT NULL,
    CONSTRAINT FK_IrsFormDataW2Recipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormDataW2Recipient ON IrsFormDataW2 (RecipientId);

CREATE TABLE IrsFormDataW2c (
    Id                          INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId                 INTEGER         NOT NULL,
    YearCorrected               INT             NOT NULL,
    IsCorrectedNameOrSSN        BIT             NOT NULL,
    ReportedSSN                 VARCHAR (200)   COLLATE NOCASE,
    ReportedName                VARCHAR (75)    COLLATE NOCASE,
    WagesReported               DECIMAL (13, 2),
    WagesCorrect                DECIMAL (13, 2),
    FederalTaxReported          DECIMAL (13, 2),
    FederalTaxCorrect           DECIMAL (13, 2),
    SSwagesReported             DECIMAL (13, 2),
    SSwagesCorrect              DECIMAL (13, 2),
    SStaxReported               DECIMAL (13, 2),
    SStaxCorrect                DECIMAL (13, 2),
    MedicareWagesReported       DECIMAL (13, 2),
    MedicareWagesCorrect        DECIMAL (13, 2),
    MedicareTaxReported         DECIMAL (13, 2),
    MedicareTaxCorrect          DECIMAL (13, 2),
    SStipsReported              DECIMAL (13, 2),
    SStipsCorrect               DECIMAL (13, 2),
    AllocatedTipsReported       DECIMAL (13, 2),
    AllocatedTipsCorrect        DECIMAL (13, 2),
    DependentCareReported       DECIMAL (13, 2),
    DependentCareCorrect        DECIMAL (13, 2),
    NonqualifiedPlansReported   DECIMAL (13, 2),
    NonqualifiedPlansCorrect    DECIMAL (13, 2),
    ReportedCodeA               NCHAR (2)       COLLATE NOCASE,
    CorrectCodeA                NCHAR (2)       COLLATE NOCASE,
    ReportedCodeB               NCHAR (2)       COLLATE NOCASE,
    CorrectCodeB                NCHAR (2)       COLLATE NOCASE,
    ReportedCodeC               NCHAR (2)       COLLATE NOCASE,
    CorrectCodeC                NCHAR (2)       COLLATE NOCASE,
    ReportedCodeD               NCHAR (2)       COLLATE NOCASE,
    CorrectCodeD                NCHAR (2)       COLLATE NOCASE,
    ReportedAmtA                DECIMAL (13, 2),
    CorrectAmtA                 DECIMAL (13, 2),
    ReportedAmtB                DECIMAL (13, 2),
    CorrectAmtB                 DECIMAL (13, 2),
    ReportedAmtC                DECIMAL (13, 2),
    CorrectAmtC                 DECIMAL (13, 2),
    ReportedAmtD                DECIMAL (13, 2),
    CorrectAmtD                 DECIMAL (13, 2),
    ReportedCodeAyear           NCHAR (4)       COLLATE NOCASE,
    CorrectCodeAyear            NCHAR (4)       COLLATE NOCASE,
    ReportedCodeBYear           NCHAR (4)       COLLATE NOCASE,
    CorrectCodeBYear            NCHAR (4)       COLLATE NOCASE,
    ReportedCodeCYear           NCHAR (4)       COLLATE NOCASE,
    CorrectCodeCYear            NCHAR (4)       COLLATE NOCASE,
    ReportedCodeDYear           NCHAR (4)       COLLATE NOCASE,
    CorrectCodeDYear            NCHAR (4)       COLLATE NOCASE,
    IsStatutoryEmployeeReported BIT             NOT NULL,
    IsStatutoryEmployeeCorrect  BIT             NOT NULL,
    IsRetirementPlanReported    BIT             NOT NULL,
    IsRetirementPlanCorrect     BIT             NOT NULL,
    IsThirdPartySickPayReported BIT             NOT NULL,
    IsThirdPartySickPayCorrect  BIT             NOT NULL,
    OtherLine1Reported          NCHAR (20)      COLLATE NOCASE,
    OtherAmt1Reported           DECIMAL (13, 2),
    OtherLine1Correct           NCHAR (20)      COLLATE NOCASE,
    OtherAmt1Correct            DECIMAL (13, 2),
    OtherLine2Reported          NCHAR (20)      COLLATE NOCASE,
    OtherAmt2Reported           DECIMAL (13, 2),
    OtherLine2Correct           NCHAR (20)      COLLATE NOCASE,
    OtherAmt2Correct            DECIMAL (13, 2),
    OtherLine3Reported          NCHAR (20)      COLLATE NOCASE,
    OtherAmt3Reported           DECIMAL (13, 2),
    OtherLine3Correct           NCHAR (20)      COLLATE NOCASE,
    OtherAmt3Correct            DECIMAL (13, 2),
    StateCode1Reported          NCHAR (2)       COLLATE NOCASE,
    StateCode1Correct           NCHAR (2)       COLLATE NOCASE,
    StateId1Reported            NCHAR (20)      COLLATE NOCASE,
    StateId1Correct             NCHAR (20)      COLLATE NOCASE,
    AmtStateWages1Reported      DECIMAL (13, 2),
    AmtStateWages1Correct       DECIMAL (13, 2),
    AmtStateTax1Reported        DECIMAL (13, 2),
    AmtStateTax1Correct         DECIMAL (13, 2),
    AmtLocalWages1Reported      DECIMAL (13, 2),
    AmtLocalWages1Correct       DECIMAL (13, 2),
    AmtLocalTax1Reported        DECIMAL (13, 2),
    AmtLocalTax1Correct         DECIMAL (13, 2),
    LocalityName1Reported       NCHAR (20)      COLLATE NOCASE,
    LocalityName1Correct        NCHAR (20)      COLLATE NOCASE,
    StateCode2Reported          NCHAR (2)       COLLATE NOCASE,
    StateCode2Correct           NCHAR (2)       COLLATE NOCASE,
    StateId2Reported            NCHAR (20)      COLLATE NOCASE,
    StateId2Correct             NCHAR (20)      COLLATE NOCASE,
    AmtStateWages2Reported      DECIMAL (13, 2),
    AmtStateWages2Correct       DECIMAL (13, 2),
    AmtStateTax2Reported        DECIMAL (13, 2),
    AmtStateTax2Correct         DECIMAL (13, 2),
    AmtLocalWages2Reported      DECIMAL (13, 2),
    AmtLocalWages2Correct       DECIMAL (13, 2),
    AmtLocalTax2Reported        DECIMAL (13, 2),
    AmtLocalTax2Correct         DECIMAL (13, 2),
    LocalityName2Reported       NCHAR (20)      COLLATE NOCASE,
    LocalityName2Correct        NCHAR (20)      COLLATE NOCASE,
    IsVoid                      BIT             NOT NULL,
    TaxYear                     INT             NOT NULL,
    IsPrinted                   BIT             NOT NULL,
    ClientId                    NCHAR (2)       NOT NULL COLLATE NOCASE,
    IsEFile                     BIT             NOT NULL,
    IsFinished                  BIT             NOT NULL,
    CONSTRAINT FK_IrsFormDataW2cRecipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION ON UPDATE NO ACTION);
CREATE INDEX IX_FK_IrsFormDataW2cRecipient ON IrsFormDataW2c (RecipientId);

CREATE TABLE IrsFormData1095B (
    Id                     INTEGER      PRIMARY KEY AUTOINCREMENT  NOT NULL,
    RecipientId            INTEGER      NOT NULL,
    RecipientIrsFormDataId INTEGER,
    RecipientDob           DATE         COLLATE NOCASE,
    OriginCoverage         NCHAR (1)    COLLATE NOCASE,
    EmployerName           NCHAR (75)   COLLATE NOCASE,
    EmployerEin            NCHAR (10)   COLLATE NOCASE,
    EmployerStreet         NCHAR (75)   COLLATE NOCASE,
    EmployerCity           NCHAR (29)   COLLATE NOCASE,
    EmployerState          NCHAR (25)   COLLATE NOCASE,
    EmployerPostal         NCHAR (50)   COLLATE NOCASE,
    ProviderName           NCHAR (75)   COLLATE NOCASE,
    ProviderEin            NCHAR (10)   COLLATE NOCASE,
    ProviderPhone          NCHAR (30)   COLLATE NOCASE,
    ProviderStreet         NCHAR (75)   COLLATE NOCASE,
    ProviderCity           NCHAR (29)   COLLATE NOCASE,
    ProviderState          NCHAR (25)   COLLATE NOCASE,
    ProviderPostal         NCHAR (50)   COLLATE NOCASE,
    L23_FirstName          NCHAR (20)   COLLATE NOCASE,
    L23_MI                 NCHAR (15)   COLLATE NOCASE,
    L23_LastName           NCHAR (20)   COLLATE NOCASE,
    L23_Suffix             NCHAR (3)    COLLATE NOCASE,
    L23_TIN                NCHAR (11)   COLLATE NOCASE,
    L23_Dob                DATE         COLLATE NOCASE,
    Is23AllMonths          BIT          NOT NULL,
    Is23Jan                BIT          NOT NULL,
    Is23Feb                BIT          NOT NULL,
    Is23Mar                BIT          NOT NULL,
    Is23April              BIT          NOT NULL,
    Is23May                BIT          NOT NULL,
    Is23June               BIT          NOT NULL,
    Is23July               BIT          NOT NULL,
    Is23Aug                BIT          NOT NULL,
    Is23Sep                BIT          NOT NULL,
    Is23Oct                BIT          NOT NULL,
    Is23Nov                BIT          NOT NULL,
    Is23Dec                BIT          NOT NULL,
    L24_FirstName          NCHAR (20)   COLLATE NOCASE,
    L24_MI                 NCHAR (15)   COLLATE NOCASE,
    L24_LastName           NCHAR (20)   COLLATE NOCASE,
    L24_Suffix             NCHAR (3)    COLLATE NOCASE,
    L24_TIN                NCHAR (11)   COLLATE NOCASE,
    L24_Dob                DATE         COLLATE NOCASE,
    Is24AllMonths          BIT          NOT NULL,
    Is24Jan                BIT          NOT NULL,
    Is24Feb                BIT          NOT NULL,
    Is24Mar                BIT          NOT NULL,
    Is24April              BIT          NOT NULL,
    Is24May                BIT          NOT NULL,
    Is24June               BIT          NOT NULL,
    Is24July               BIT          NOT NULL,
    Is24Aug                BIT          NOT NULL,
    Is24Sep                BIT          NOT NULL,
    Is24Oct                BIT          NOT NULL,
    Is24Nov                BIT          NOT NULL,
    Is24Dec                BIT          NOT NULL,
    L25_FirstName          NCHAR (20)   COLLATE NOCASE,
    L25_MI                 NCHAR (15)   COLLATE NOCASE,
    L25_LastName           NCHAR (20)   COLLATE NOCASE,
    L25_Suffix             NCHAR (3)    COLLATE NOCASE,
    L25_TIN                NCHAR (11)   COLLATE NOCASE,
    L25_Dob                DATE         COLLATE NOCASE,
    Is25AllMonths          BIT          NOT NULL,
    Is25Jan                BIT          NOT NULL,
    Is25Feb                BIT          NOT NULL,
    Is25Mar                BIT          NOT NULL,
    Is25April              BIT          NOT NULL,
    Is25May                BIT          NOT NULL,
    Is25June               BIT          NOT NULL,
    Is25July               BIT          NOT NULL,
    Is25Aug                BIT          NOT NULL,
    Is25Sep                BIT          NOT NULL,
    Is25Oct                BIT          NOT NULL,
    Is25Nov                BIT          NOT NULL,
    Is25Dec                BIT          NOT NULL,
    L26_FirstName          NCHAR (20)   COLLATE NOCASE,
    L26_MI                 NCHAR (15)   COLLATE NOCASE,
    L26_LastName           NCHAR (20)   COLLATE NOCASE,
    L26_Suffix             NCHAR (3)    COLLATE NOCASE,
    L26_TIN                NCHAR (11)   COLLATE NOCASE,
    L26_Dob                DATE         COLLATE NOCASE,
    Is26AllMonths          BIT          NOT NULL,
    Is26Jan                BIT          NOT NULL,
    Is26Feb                BIT          NOT NULL,
    Is26Mar                BIT          NOT NULL,
    Is26April              BIT          NOT NULL,
    Is26May                BIT          NOT NULL,
    Is26June               BIT          NOT NULL,
    Is26July               BIT          NOT NULL,
    Is26Aug                BIT          NOT NULL,
    Is26Sep                BIT          NOT NULL,
    Is26Oct                BIT          NOT NULL,
    Is26Nov                BIT          NOT NULL,
    Is26Dec                BIT          NOT NULL,
    L27_FirstName          NCHAR (20)   COLLATE NOCASE,
    L27_MI                 NCHAR (15)   COLLATE NOCASE,
    L27_LastName           NCHAR (20)   COLLATE NOCASE,
    L27_Suffix             NCHAR (3)    COLLATE NOCASE,
    L27_TIN                NCHAR (11)   COLLATE NOCASE,
    L27_Dob                DATE         COLLATE NOCASE,
    Is27AllMonths          BIT          NOT NULL,
    Is27Jan                BIT          NOT NULL,
    Is27Feb                BIT          NOT NULL,
    Is27Mar                BIT          NOT NULL,
    Is27April              BIT          NOT NULL,
    Is27May                BIT          NOT NULL,
    Is27June               BIT          NOT NULL,
    Is27July               BIT          NOT NULL,
    Is27Aug                BIT          NOT NULL,
    Is27Sep                BIT          NOT NULL,
    Is27Oct                BIT          NOT NULL,
    Is27Nov                BIT          NOT NULL,
    Is27Dec                BIT          NOT NULL,
    L28_FirstName          NCHAR (20)   COLLATE NOCASE,
    L28_MI                 NCHAR (15)   COLLATE NOCASE,
    L28_LastName           NCHAR (20)   COLLATE NOCASE,
    L28_Suffix             NCHAR (3)    COLLATE NOCASE,
    L28_TIN                NCHAR (11)   COLLATE NOCASE,
    L28_Dob                DATE         COLLATE NOCASE,
    Is28AllMonths          BIT          NOT NULL,
    Is28Jan                BIT          NOT NULL,
    Is28Feb                BIT          NOT NULL,
    Is28Mar                BIT          NOT NULL,
    Is28April              BIT          NOT NULL,
    Is28May                BIT          NOT NULL,
    Is28June               BIT          NOT NULL,
    Is28July               BIT          NOT NULL,
    Is28Aug                BIT          NOT NULL,
    Is28Sep                BIT          NOT NULL,
    Is28Oct                BIT          NOT NULL,
    Is28Nov                BIT          NOT NULL,
    Is28Dec                BIT          NOT NULL,
    L29_FirstName          NCHAR (20)   COLLATE NOCASE,
    L29_MI                 NCHAR (15)   COLLATE NOCASE,
    L29_LastName           NCHAR (20)   COLLATE NOCASE,
    L29_Suffix             NCHAR (3)    COLLATE NOCASE,
    L29_TIN                NCHAR (11)   COLLATE NOCASE,
    L29_Dob                DATE         COLLATE NOCASE,
    Is29AllMonths          BIT          NOT NULL,
    Is29Jan                BIT          NOT NULL,
    Is29Feb                BIT          NOT NULL,
    Is29Mar                BIT          NOT NULL,
    Is29April              BIT          NOT NULL,
    Is29May                BIT          NOT NULL,
    Is29June               BIT          NOT NULL,
    Is29July               BIT          NOT NULL,
    Is29Aug                BIT          NOT NULL,
    Is29Sep                BIT          NOT NULL,
    Is29Oct                BIT          NOT NULL,
    Is29Nov                BIT          NOT NULL,
    Is29Dec                BIT          NOT NULL,
    L30_FirstName          NCHAR (20)   COLLATE NOCASE,
    L30_MI                 NCHAR (15)   COLLATE NOCASE,
    L30_LastName           NCHAR (20)   COLLATE NOCASE,
    L30_Suffix             NCHAR (3)    COLLATE NOCASE,
    L30_TIN                NCHAR (11)   COLLATE NOCASE,
    L30_Dob                DATE         COLLATE NOCASE,
    Is30AllMonths          BIT          NOT NULL,
    Is30Jan                BIT          NOT NULL,
    Is30Feb                BIT          NOT NULL,
    Is30Mar                BIT          NOT NULL,
    Is30April              BIT          NOT NULL,
    Is30May                BIT          NOT NULL,
    Is30June               BIT          NOT NULL,
    Is30July               BIT          NOT NULL,
    Is30Aug                BIT          NOT NULL,
    Is30Sep                BIT          NOT NULL,
    Is30Oct                BIT          NOT NULL,
    Is30Nov                BIT          NOT NULL,
    Is30Dec                BIT          NOT NULL,
    L31_FirstName          NCHAR (20)   COLLATE NOCASE,
    L31_MI                 NCHAR (15)   COLLATE NOCASE,
    L31_LastName           NCHAR (20)   COLLATE NOCASE,
    L31_Suffix             NCHAR (3)    COLLATE NOCASE,
    L31_TIN                NCHAR (11)   COLLATE NOCASE,
    L31_Dob                DATE         COLLATE NOCASE,
    Is31AllMonths          BIT          NOT NULL,
    Is31Jan                BIT          NOT NULL,
    Is31Feb                BIT          NOT NULL,
    Is31Mar                BIT          NOT NULL,
    Is31April              BIT          NOT NULL,
    Is31May                BIT          NOT NULL,
    Is31June               BIT          NOT NULL,
    Is31July               BIT          NOT NULL,
    Is31Aug                BIT          NOT NULL,
    Is31Sep                BIT          NOT NULL,
    Is31Oct                BIT          NOT NULL,
    Is31Nov                BIT          NOT NULL,
    Is31Dec                BIT          NOT NULL,
    L32_FirstName          NCHAR (20)   COLLATE NOCASE,
    L32_MI                 NCHAR (15)   COLLATE NOCASE,
    L32_LastName           NCHAR (20)   COLLATE NOCASE,
    L32_Suffix             NCHAR (3)    COLLATE NOCASE,
    L32_TIN                NCHAR (11)   COLLATE NOCASE,
    L32_Dob                DATE         COLLATE NOCASE,
    Is32AllMonths          BIT          NOT NULL,
    Is32Jan                BIT          NOT NULL,
    Is32Feb                BIT          NOT NULL,
    Is32Mar                BIT          NOT NULL,
    Is32April              BIT          NOT NULL,
    Is32May                BIT          NOT NULL,
    Is32June               BIT          NOT NULL,
    Is32July               BIT          NOT NULL,
    Is32Aug                BIT          NOT NULL,
    Is32Sep                BIT          NOT NULL,
    Is32Oct                BIT          NOT NULL,
    Is32Nov                BIT          NOT NULL,
    Is32Dec                BIT          NOT NULL,
    L33_FirstName          NCHAR (20)   COLLATE NOCASE,
    L33_MI                 NCHAR (15)   COLLATE NOCASE,
    L33_LastName           NCHAR (20)   COLLATE NOCASE,
    L33_Suffix             NCHAR (3)    COLLATE NOCASE,
    L33_TIN                NCHAR (11)   COLLATE NOCASE,
    L33_Dob                DATE         COLLATE NOCASE,
    Is33AllMonths          BIT          NOT NULL,
    Is33Jan                BIT          NOT NULL,
    Is33Feb                BIT          NOT NULL,
    Is33Mar                BIT          NOT NULL,
    Is33April              BIT          NOT NULL,
    Is33May                BIT          NOT NULL,
    Is33June               BIT          NOT NULL,
    Is33July               BIT          NOT NULL,
    Is33Aug                BIT          NOT NULL,
    Is33Sep                BIT          NOT NULL,
    Is33Oct                BIT          NOT NULL,
    Is33Nov                BIT          NOT NULL,
    Is33Dec                BIT          NOT NULL,
    L34_FirstName          NCHAR (20)   COLLATE NOCASE,
    L34_MI                 NCHAR (15)   COLLATE NOCASE,
    L34_LastName           NCHAR (20)   COLLATE NOCASE,
    L34_Suffix             NCHAR (3)    COLLATE NOCASE,
    L34_TIN                NCHAR (11)   COLLATE NOCASE,
    L34_Dob                DATE         COLLATE NOCASE,
    Is34AllMonths          BIT          NOT NULL,
    Is34Jan                BIT          NOT NULL,
    Is34Feb                BIT          NOT NULL,
    Is34Mar                BIT          NOT NULL,
    Is34April              BIT          NOT NULL,
    Is34May                BIT          NOT NULL,
    Is34June               BIT          NOT NULL,
    Is34July               BIT          NOT NULL,
    Is34Aug                BIT          NOT NULL,
    Is34Sep                BIT          NOT NULL,
    Is34Oct                BIT          NOT NULL,
    Is34Nov                BIT          NOT NULL,
    Is34Dec                BIT          NOT NULL,
    L35_FirstName          NCHAR (20)   COLLATE NOCASE,
    L35_MI                 NCHAR (15)   COLLATE NOCASE,
    L35_LastName           NCHAR (20)   COLLATE NOCASE,
    L35_Suffix             NCHAR (3)    COLLATE NOCASE,
    L35_TIN                NCHAR (11)   COLLATE NOCASE,
    L35_Dob                DATE         COLLATE NOCASE,
    Is35AllMonths          BIT          NOT NULL,
    Is35Jan                BIT          NOT NULL,
    Is35Feb                BIT          NOT NULL,
    Is35Mar                BIT          NOT NULL,
    Is35April              BIT          NOT NULL,
    Is35May                BIT          NOT NULL,
    Is35June               BIT          NOT NULL,
    Is35July               BIT          NOT NULL,
    Is35Aug                BIT          NOT NULL,
    Is35Sep                BIT          NOT NULL,
    Is35Oct                BIT          NOT NULL,
    Is35Nov                BIT          NOT NULL,
    Is35Dec                BIT          NOT NULL,
    L36_FirstName          NCHAR (20)   COLLATE NOCASE,
    L36_MI                 NCHAR (15)   COLLATE NOCASE,
    L36_LastName           NCHAR (20)   COLLATE NOCASE,
    L36_Suffix             NCHAR (3)    COLLATE NOCASE,
    L36_TIN                NCHAR (11)   COLLATE NOCASE,
    L36_Dob                DATE         COLLATE NOCASE,
    Is36AllMonths          BIT          NOT NULL,
    Is36Jan                BIT          NOT NULL,
    Is36Feb                BIT          NOT NULL,
    Is36Mar                BIT          NOT NULL,
    Is36April              BIT          NOT NULL,
    Is36May                BIT          NOT NULL,
    Is36June               BIT          NOT NULL,
    Is36July               BIT          NOT NULL,
    Is36Aug                BIT          NOT NULL,
    Is36Sep                BIT          NOT NULL,
    Is36Oct                BIT          NOT NULL,
    Is36Nov                BIT          NOT NULL,
    Is36Dec                BIT          NOT NULL,
    L37_FirstName          NCHAR (20)   COLLATE NOCASE,
    L37_MI                 NCHAR (15)   COLLATE NOCASE,
    L37_LastName           NCHAR (20)   COLLATE NOCASE,
    L37_Suffix             NCHAR (3)    COLLATE NOCASE,
    L37_TIN                NCHAR (11)   COLLATE NOCASE,
    L37_Dob                DATE         COLLATE NOCASE,
    Is37AllMonths          BIT          NOT NULL,
    Is37Jan                BIT          NOT NULL,
    Is37Feb                BIT          NOT NULL,
    Is37Mar                BIT          NOT NULL,
    Is37April              BIT          NOT NULL,
    Is37May                BIT          NOT NULL,
    Is37June               BIT          NOT NULL,
    Is37July               BIT          NOT NULL,
    Is37Aug                BIT          NOT NULL,
    Is37Sep                BIT          NOT NULL,
    Is37Oct                BIT          NOT NULL,
    Is37Nov                BIT          NOT NULL,
    Is37Dec                BIT          NOT NULL,
    L38_FirstName          NCHAR (20)   COLLATE NOCASE,
    L38_MI                 NCHAR (15)   COLLATE NOCASE,
    L38_LastName           NCHAR (20)   COLLATE NOCASE,
    L38_Suffix             NCHAR (3)    COLLATE NOCASE,
    L38_TIN                NCHAR (11)   COLLATE NOCASE,
    L38_Dob                DATE         COLLATE NOCASE,
    Is38AllMonths          BIT          NOT NULL,
    Is38Jan                BIT          NOT NULL,
    Is38Feb                BIT          NOT NULL,
    Is38Mar                BIT          NOT NULL,
    Is38April              BIT          NOT NULL,
    Is38May                BIT          NOT NULL,
    Is38June               BIT          NOT NULL,
    Is38July               BIT          NOT NULL,
    Is38Aug                BIT          NOT NULL,
    Is38Sep                BIT          NOT NULL,
    Is38Oct                BIT          NOT NULL,
    Is38Nov                BIT          NOT NULL,
    Is38Dec                BIT          NOT NULL,
    L39_FirstName          NCHAR (20)   COLLATE NOCASE,
    L39_MI                 NCHAR (15)   COLLATE NOCASE,
    L39_LastName           NCHAR (20)   COLLATE NOCASE,
    L39_Suffix             NCHAR (3)    COLLATE NOCASE,
    L39_TIN                NCHAR (11)   COLLATE NOCASE,
    L39_Dob                DATE         COLLATE NOCASE,
    Is39AllMonths          BIT          NOT NULL,
    Is39Jan                BIT          NOT NULL,
    Is39Feb                BIT          NOT NULL,
    Is39Mar                BIT          NOT NULL,
    Is39April              BIT          NOT NULL,
    Is39May                BIT          NOT NULL,
    Is39June               BIT          NOT NULL,
    Is39July               BIT          NOT NULL,
    Is39Aug                BIT          NOT NULL,
    Is39Sep                BIT          NOT NULL,
    Is39Oct                BIT          NOT NULL,
    Is39Nov                BIT          NOT NULL,
    Is39Dec                BIT          NOT NULL,
    L40_FirstName          NCHAR (20)   COLLATE NOCASE,
    L40_MI                 NCHAR (15)   COLLATE NOCASE,
    L40_LastName           NCHAR (20)   COLLATE NOCASE,
    L40_Suffix             NCHAR (3)    COLLATE NOCASE,
    L40_TIN                NCHAR (11)   COLLATE NOCASE,
    L40_Dob                DATE         COLLATE NOCASE,
    Is40AllMonths          BIT          NOT NULL,
    Is40Jan                BIT          NOT NULL,
    Is40Feb                BIT          NOT NULL,
    Is40Mar                BIT          NOT NULL,
    Is40April              BIT          NOT NULL,
    Is40May                BIT          NOT NULL,
    Is40June               BIT          NOT NULL,
    Is40July               BIT          NOT NULL,
    Is40Aug                BIT          NOT NULL,
    Is40Sep                BIT          NOT NULL,
    Is40Oct                BIT          NOT NULL,
    Is40Nov                BIT          NOT NULL,
    Is40Dec                BIT          NOT NULL,
    IsVoid                 BIT          NOT NULL,
    IsCorrected            BIT          NOT NULL,
    TaxYear                INT          NOT NULL,
    IsPrinted              BIT          NOT NULL,
    ClientId               VARCHAR (2)  NOT NULL,
    IsEFile                BIT          NOT NULL,
    IsFinished             BIT          NOT NULL,
    IRSBox9                   VARCHAR (40));

CREATE TABLE IrsFormData1095C (
    Id                     INTEGER        PRIMARY KEY AUTOINCREMENT
                                          NOT NULL,
    RecipientId            INT            NOT NULL,
    IrsForm1094CId         INT,
    RecipientIrsFormDataId INT,
    StartMonth             INT,
    CoverageAllMonths      NCHAR (2)      COLLATE NOCASE,
    CoverageJan            NCHAR (2)      COLLATE NOCASE,
    CoverageFeb            NCHAR (2)      COLLATE NOCASE,
    CoverageMar            NCHAR (2)      COLLATE NOCASE,
    CoverageApril          NCHAR (2)      COLLATE NOCASE,
    CoverageMay            NCHAR (2)      COLLATE NOCASE,
    CoverageJune           NCHAR (2)      COLLATE NOCASE,
    CoverageJuly           NCHAR (2)      COLLATE NOCASE,
    CoverageAug            NCHAR (2)      COLLATE NOCASE,
    CoverageSep            NCHAR (2)      COLLATE NOCASE,
    CoverageOct            NCHAR (2)      COLLATE NOCASE,
    CoverageNov            NCHAR (2)      COLLATE NOCASE,
    CoverageDec            NCHAR (2)      COLLATE NOCASE,
    ContributionAllMonths  DECIMAL (6, 2),
    ContributionJan        DECIMAL (6, 2),
    ContributionFeb        DECIMAL (6, 2),
    ContributionMar        DECIMAL (6, 2),
    ContributionApril      DECIMAL (6, 2),
    ContributionMay        DECIMAL (6, 2),
    ContributionJune       DECIMAL (6, 2),
    ContributionJuly       DECIMAL (6, 2),
    ContributionAug        DECIMAL (6, 2),
    ContributionSep        DECIMAL (6, 2),
    ContributionOct        DECIMAL (6, 2),
    ContributionNov        DECIMAL (6, 2),
    ContributionDec        DECIMAL (6, 2),
    Section4980hAllMonths  NCHAR (2)      COLLATE NOCASE,
    Section4980hJan        NCHAR (2)      COLLATE NOCASE,
    Section4980hFeb        NCHAR (2)      COLLATE NOCASE,
    Section4980hMar        NCHAR (2)      COLLATE NOCASE,
    Section4980hApril      NCHAR (2)      COLLATE NOCASE,
    Section4980hMay        NCHAR (2)      COLLATE NOCASE,
    Section4980hJune       NCHAR (2)      COLLATE NOCASE,
    Section4980hJuly       NCHAR (2)      COLLATE NOCASE,
    Section4980hAug        NCHAR (2)      COLLATE NOCASE,
    Section4980hSep        NCHAR (2)      COLLATE NOCASE,
    Section4980hOct        NCHAR (2)      COLLATE NOCASE,
    Section4980hNov        NCHAR (2)      COLLATE NOCASE,
    Section4980hDec        NCHAR (2)      COLLATE NOCASE,
    L17_FirstName          NCHAR (20)     COLLATE NOCASE,
    L17_MI                 NCHAR (15)     COLLATE NOCASE,
    L17_LastName           NCHAR (20)     COLLATE NOCASE,
    L17_Suffix             NCHAR (3)      COLLATE NOCASE,
    L17_TIN                NCHAR (11)     COLLATE NOCASE,
    L17_Dob                DATE           COLLATE NOCASE,
    Is17AllMonths          BIT            NOT NULL,
    Is17Jan                BIT            NOT NULL,
    Is17Feb                BIT            NOT NULL,
    Is17Mar                BIT            NOT NULL,
    Is17April              BIT            NOT NULL,
    Is17May                BIT            NOT NULL,
    Is17June               BIT            NOT NULL,
    Is17July               BIT            NOT NULL,
    Is17Aug                BIT            NOT NULL,
    Is17Sep                BIT            NOT NULL,
    Is17Oct                BIT            NOT NULL,
    Is17Nov                BIT            NOT NULL,
    Is17Dec                BIT            NOT NULL,
    L18_FirstName          NCHAR (20)     COLLATE NOCASE,
    L18_MI                 NCHAR (15)     COLLATE NOCASE,
    L18_LastName           NCHAR (20)     COLLATE NOCASE,
    L18_Suffix             NCHAR (3)      COLLATE NOCASE,
    L18_TIN                NCHAR (11)     COLLATE NOCASE,
    L18_Dob                DATE           COLLATE NOCASE,
    Is18AllMonths          BIT            NOT NULL,
    Is18Jan                BIT            NOT NULL,
    Is18Feb                BIT            NOT NULL,
    Is18Mar                BIT            NOT NULL,
    Is18April              BIT            NOT NULL,
    Is18May                BIT            NOT NULL,
    Is18June               BIT            NOT NULL,
    Is18July               BIT            NOT NULL,
    Is18Aug                BIT            NOT NULL,
    Is18Sep                BIT            NOT NULL,
    Is18Oct                BIT            NOT NULL,
    Is18Nov                BIT            NOT NULL,
    Is18Dec                BIT            NOT NULL,
    L19_FirstName          NCHAR (20)     COLLATE NOCASE,
    L19_MI                 NCHAR (15)     COLLATE NOCASE,
    L19_LastName           NCHAR (20)     COLLATE NOCASE,
    L19_Suffix             NCHAR (3)      COLLATE NOCASE,
    L19_TIN                NCHAR (11)     COLLATE NOCASE,
    L19_Dob                DATE           COLLATE NOCASE,
    Is19AllMonths          BIT            NOT NULL,
    Is19Jan                BIT            NOT NULL,
    Is19Feb                BIT            NOT NULL,
    Is19Mar                BIT            NOT NULL,
    Is19April              BIT            NOT NULL,
    Is19May                BIT            NOT NULL,
    Is19June               BIT            NOT NULL,
    Is19July               BIT            NOT NULL,
    Is19Aug                BIT            NOT NULL,
    Is19Sep                BIT            NOT NULL,
    Is19Oct                BIT            NOT NULL,
    Is19Nov                BIT            NOT NULL,
    Is19Dec                BIT            NOT NULL,
    L20_FirstName          NCHAR (20)     COLLATE NOCASE,
    L20_MI                 NCHAR (15)     COLLATE NOCASE,
    L20_LastName           NCHAR (20)     COLLATE NOCASE,
    L20_Suffix             NCHAR (3)      COLLATE NOCASE,
    L20_TIN                NCHAR (11)     COLLATE NOCASE,
    L20_Dob                DATE           COLLATE NOCASE,
    Is20AllMonths          BIT            NOT NULL,
    Is20Jan                BIT            NOT NULL,
    Is20Feb                BIT            NOT NULL,
    Is20Mar                BIT            NOT NULL,
    Is20April              BIT            NOT NULL,
    Is20May                BIT            NOT NULL,
    Is20June               BIT            NOT NULL,
    Is20July               BIT            NOT NULL,
    Is20Aug                BIT            NOT NULL,
    Is20Sep                BIT            NOT NULL,
    Is20Oct                BIT            NOT NULL,
    Is20Nov                BIT            NOT NULL,
    Is20Dec                BIT            NOT NULL,
    L21_FirstName          NCHAR (20)     COLLATE NOCASE,
    L21_MI                 NCHAR (15)     COLLATE NOCASE,
    L21_LastName           NCHAR (20)     COLLATE NOCASE,
    L21_Suffix             NCHAR (3)      COLLATE NOCASE,
    L21_TIN                NCHAR (11)     COLLATE NOCASE,
    L21_Dob                DATE           COLLATE NOCASE,
    Is21AllMonths          BIT            NOT NULL,
    Is21Jan                BIT            NOT NULL,
    Is21Feb                BIT            NOT NULL,
    Is21Mar                BIT            NOT NULL,
    Is21April              BIT            NOT NULL,
    Is21May                BIT            NOT NULL,
    Is21June               BIT            NOT NULL,
    Is21July               BIT            NOT NULL,
    Is21Aug                BIT            NOT NULL,
    Is21Sep                BIT            NOT NULL,
    Is21Oct                BIT            NOT NULL,
    Is21Nov                BIT            NOT NULL,
    Is21Dec                BIT            NOT NULL,
    L22_FirstName          NCHAR (20)     COLLATE NOCASE,
    L22_MI                 NCHAR (15)     COLLATE NOCASE,
    L22_LastName           NCHAR (20)     COLLATE NOCASE,
    L22_Suffix             NCHAR (3)      COLLATE NOCASE,
    L22_TIN                NCHAR (11)     COLLATE NOCASE,
    L22_Dob                DATE           COLLATE NOCASE,
    Is22AllMonths          BIT            NOT NULL,
    Is22Jan                BIT            NOT NULL,
    Is22Feb                BIT            NOT NULL,
    Is22Mar                BIT            NOT NULL,
    Is22April              BIT            NOT NULL,
    Is22May                BIT            NOT NULL,
    Is22June               BIT            NOT NULL,
    Is22July               BIT            NOT NULL,
    Is22Aug                BIT            NOT NULL,
    Is22Sep                BIT            NOT NULL,
    Is22Oct                BIT            NOT NULL,
    Is22Nov                BIT            NOT NULL,
    Is22Dec                BIT            NOT NULL,
    L23_FirstName          NCHAR (20)     COLLATE NOCASE,
    L23_MI                 NCHAR (15)     COLLATE NOCASE,
    L23_LastName           NCHAR (20)     COLLATE NOCASE,
    L23_Suffix             NCHAR (3)      COLLATE NOCASE,
    L23_TIN                NCHAR (11)     COLLATE NOCASE,
    L23_Dob                DATE           COLLATE NOCASE,
    Is23AllMonths          BIT            NOT NULL,
    Is23Jan                BIT            NOT NULL,
    Is23Feb                BIT            NOT NULL,
    Is23Mar                BIT            NOT NULL,
    Is23April              BIT            NOT NULL,
    Is23May                BIT            NOT NULL,
    Is23June               BIT            NOT NULL,
    Is23July               BIT            NOT NULL,
    Is23Aug                BIT            NOT NULL,
    Is23Sep                BIT            NOT NULL,
    Is23Oct                BIT            NOT NULL,
    Is23Nov                BIT            NOT NULL,
    Is23Dec                BIT            NOT NULL,
    L24_FirstName          NCHAR (20)     COLLATE NOCASE,
    L24_MI                 NCHAR (15)     COLLATE NOCASE,
    L24_LastName           NCHAR (20)     COLLATE NOCASE,
    L24_Suffix             NCHAR (3)      COLLATE NOCASE,
    L24_TIN                NCHAR (11)     COLLATE NOCASE,
    L24_Dob                DATE           COLLATE NOCASE,
    Is24AllMonths          BIT            NOT NULL,
    Is24Jan                BIT            NOT NULL,
    Is24Feb                BIT            NOT NULL,
    Is24Mar                BIT            NOT NULL,
    Is24April              BIT            NOT NULL,
    Is24May                BIT            NOT NULL,
    Is24June               BIT            NOT NULL,
    Is24July               BIT            NOT NULL,
    Is24Aug                BIT            NOT NULL,
    Is24Sep                BIT            NOT NULL,
    Is24Oct                BIT            NOT NULL,
    Is24Nov                BIT            NOT NULL,
    Is24Dec                BIT            NOT NULL,
    L25_FirstName          NCHAR (20)     COLLATE NOCASE,
    L25_MI                 NCHAR (15)     COLLATE NOCASE,
    L25_LastName           NCHAR (20)     COLLATE NOCASE,
    L25_Suffix             NCHAR (3)      COLLATE NOCASE,
    L25_TIN                NCHAR (11)     COLLATE NOCASE,
    L25_Dob                DATE           COLLATE NOCASE,
    Is25AllMonths          BIT            NOT NULL,
    Is25Jan                BIT            NOT NULL,
    Is25Feb                BIT            NOT NULL,
    Is25Mar                BIT            NOT NULL,
    Is25April              BIT            NOT NULL,
    Is25May                BIT            NOT NULL,
    Is25June               BIT            NOT NULL,
    Is25July               BIT            NOT NULL,
    Is25Aug                BIT            NOT NULL,
    Is25Sep                BIT            NOT NULL,
    Is25Oct                BIT            NOT NULL,
    Is25Nov                BIT            NOT NULL,
    Is25Dec                BIT            NOT NULL,
    L26_FirstName          NCHAR (20)     COLLATE NOCASE,
    L26_MI                 NCHAR (15)     COLLATE NOCASE,
    L26_LastName           NCHAR (20)     COLLATE NOCASE,
    L26_Suffix             NCHAR (3)      COLLATE NOCASE,
    L26_TIN                NCHAR (11)     COLLATE NOCASE,
    L26_Dob                DATE           COLLATE NOCASE,
    Is26AllMonths          BIT            NOT NULL,
    Is26Jan                BIT            NOT NULL,
    Is26Feb                BIT            NOT NULL,
    Is26Mar                BIT            NOT NULL,
    Is26April              BIT            NOT NULL,
    Is26May                BIT            NOT NULL,
    Is26June               BIT            NOT NULL,
    Is26July               BIT            NOT NULL,
    Is26Aug                BIT            NOT NULL,
    Is26Sep                BIT            NOT NULL,
    Is26Oct                BIT            NOT NULL,
    Is26Nov                BIT            NOT NULL,
    Is26Dec                BIT            NOT NULL,
    L27_FirstName          NCHAR (20)     COLLATE NOCASE,
    L27_MI                 NCHAR (15)     COLLATE NOCASE,
    L27_LastName           NCHAR (20)     COLLATE NOCASE,
    L27_Suffix             NCHAR (3)      COLLATE NOCASE,
    L27_TIN                NCHAR (11)     COLLATE NOCASE,
    L27_Dob                DATE           COLLATE NOCASE,
    Is27AllMonths          BIT            NOT NULL,
    Is27Jan                BIT            NOT NULL,
    Is27Feb                BIT            NOT NULL,
    Is27Mar                BIT            NOT NULL,
    Is27April              BIT            NOT NULL,
    Is27May                BIT            NOT NULL,
    Is27June               BIT            NOT NULL,
    Is27July               BIT            NOT NULL,
    Is27Aug                BIT            NOT NULL,
    Is27Sep                BIT            NOT NULL,
    Is27Oct                BIT            NOT NULL,
    Is27Nov                BIT            NOT NULL,
    Is27Dec                BIT            NOT NULL,
    L28_FirstName          NCHAR (20)     COLLATE NOCASE,
    L28_MI                 NCHAR (15)     COLLATE NOCASE,
    L28_LastName           NCHAR (20)     COLLATE NOCASE,
    L28_Suffix             NCHAR (3)      COLLATE NOCASE,
    L28_TIN                NCHAR (11)     COLLATE NOCASE,
    L28_Dob                DATE           COLLATE NOCASE,
    Is28AllMonths          BIT            NOT NULL,
    Is28Jan                BIT            NOT NULL,
    Is28Feb                BIT            NOT NULL,
    Is28Mar                BIT            NOT NULL,
    Is28April              BIT            NOT NULL,
    Is28May                BIT            NOT NULL,
    Is28June               BIT            NOT NULL,
    Is28July               BIT            NOT NULL,
    Is28Aug                BIT            NOT NULL,
    Is28Sep                BIT            NOT NULL,
    Is28Oct                BIT            NOT NULL,
    Is28Nov                BIT            NOT NULL,
    Is28Dec                BIT            NOT NULL,
    L29_FirstName          NCHAR (20)     COLLATE NOCASE,
    L29_MI                 NCHAR (15)     COLLATE NOCASE,
    L29_LastName           NCHAR (20)     COLLATE NOCASE,
    L29_Suffix             NCHAR (3)      COLLATE NOCASE,
    L29_TIN                NCHAR (11)     COLLATE NOCASE,
    L29_Dob                DATE           COLLATE NOCASE,
    Is29AllMonths          BIT            NOT NULL,
    Is29Jan                BIT            NOT NULL,
    Is29Feb                BIT            NOT NULL,
    Is29Mar                BIT            NOT NULL,
    Is29April              BIT            NOT NULL,
    Is29May                BIT            NOT NULL,
    Is29June               BIT            NOT NULL,
    Is29July               BIT            NOT NULL,
    Is29Aug                BIT            NOT NULL,
    Is29Sep                BIT            NOT NULL,
    Is29Oct                BIT            NOT NULL,
    Is29Nov                BIT            NOT NULL,
    Is29Dec                BIT            NOT NULL,
    L30_FirstName          NCHAR (20)     COLLATE NOCASE,
    L30_MI                 NCHAR (15)     COLLATE NOCASE,
    L30_LastName           NCHAR (20)     COLLATE NOCASE,
    L30_Suffix             NCHAR (3)      COLLATE NOCASE,
    L30_TIN                NCHAR (11)     COLLATE NOCASE,
    L30_Dob                DATE           COLLATE NOCASE,
    Is30AllMonths          BIT            NOT NULL,
    Is30Jan                BIT            NOT NULL,
    Is30Feb                BIT            NOT NULL,
    Is30Mar                BIT            NOT NULL,
    Is30April              BIT            NOT NULL,
    Is30May                BIT            NOT NULL,
    Is30June               BIT            NOT NULL,
    Is30July               BIT            NOT NULL,
    Is30Aug                BIT            NOT NULL,
    Is30Sep                BIT            NOT NULL,
    Is30Oct                BIT            NOT NULL,
    Is30Nov                BIT            NOT NULL,
    Is30Dec                BIT            NOT NULL,
    L31_FirstName          NCHAR (20)     COLLATE NOCASE,
    L31_MI                 NCHAR (15)     COLLATE NOCASE,
    L31_LastName           NCHAR (20)     COLLATE NOCASE,
    L31_Suffix             NCHAR (3)      COLLATE NOCASE,
    L31_TIN                NCHAR (11)     COLLATE NOCASE,
    L31_Dob                DATE           COLLATE NOCASE,
    Is31AllMonths          BIT            NOT NULL,
    Is31Jan                BIT            NOT NULL,
    Is31Feb                BIT            NOT NULL,
    Is31Mar                BIT            NOT NULL,
    Is31April              BIT            NOT NULL,
    Is31May                BIT            NOT NULL,
    Is31June               BIT            NOT NULL,
    Is31July               BIT            NOT NULL,
    Is31Aug                BIT            NOT NULL,
    Is31Sep                BIT            NOT NULL,
    Is31Oct                BIT            NOT NULL,
    Is31Nov                BIT            NOT NULL,
    Is31Dec                BIT            NOT NULL,
    L32_FirstName          NCHAR (20)     COLLATE NOCASE,
    L32_MI                 NCHAR (15)     COLLATE NOCASE,
    L32_LastName           NCHAR (20)     COLLATE NOCASE,
    L32_Suffix             NCHAR (3)      COLLATE NOCASE,
    L32_TIN                NCHAR (11)     COLLATE NOCASE,
    L32_Dob                DATE           COLLATE NOCASE,
    Is32AllMonths          BIT            NOT NULL,
    Is32Jan                BIT            NOT NULL,
    Is32Feb                BIT            NOT NULL,
    Is32Mar                BIT            NOT NULL,
    Is32April              BIT            NOT NULL,
    Is32May                BIT            NOT NULL,
    Is32June               BIT            NOT NULL,
    Is32July               BIT            NOT NULL,
    Is32Aug                BIT            NOT NULL,
    Is32Sep                BIT            NOT NULL,
    Is32Oct                BIT            NOT NULL,
    Is32Nov                BIT            NOT NULL,
    Is32Dec                BIT            NOT NULL,
    L33_FirstName          NCHAR (20)     COLLATE NOCASE,
    L33_MI                 NCHAR (15)     COLLATE NOCASE,
    L33_LastName           NCHAR (20)     COLLATE NOCASE,
    L33_Suffix             NCHAR (3)      COLLATE NOCASE,
    L33_TIN                NCHAR (11)     COLLATE NOCASE,
    L33_Dob                DATE           COLLATE NOCASE,
    Is33AllMonths          BIT            NOT NULL,
    Is33Jan                BIT            NOT NULL,
    Is33Feb                BIT            NOT NULL,
    Is33Mar                BIT            NOT NULL,
    Is33April              BIT            NOT NULL,
    Is33May                BIT            NOT NULL,
    Is33June               BIT            NOT NULL,
    Is33July               BIT            NOT NULL,
    Is33Aug                BIT            NOT NULL,
    Is33Sep                BIT            NOT NULL,
    Is33Oct                BIT            NOT NULL,
    Is33Nov                BIT            NOT NULL,
    Is33Dec                BIT            NOT NULL,
    L34_FirstName          NCHAR (20)     COLLATE NOCASE,
    L34_MI                 NCHAR (15)     COLLATE NOCASE,
    L34_LastName           NCHAR (20)     COLLATE NOCASE,
    L34_Suffix             NCHAR (3)      COLLATE NOCASE,
    L34_TIN                NCHAR (11)     COLLATE NOCASE,
    L34_Dob                DATE           COLLATE NOCASE,
    Is34AllMonths          BIT            NOT NULL,
    Is34Jan                BIT            NOT NULL,
    Is34Feb                BIT            NOT NULL,
    Is34Mar                BIT            NOT NULL,
    Is34April              BIT            NOT NULL,
    Is34May                BIT            NOT NULL,
    Is34June               BIT            NOT NULL,
    Is34July               BIT            NOT NULL,
    Is34Aug                BIT            NOT NULL,
    Is34Sep                BIT            NOT NULL,
    Is34Oct                BIT            NOT NULL,
    Is34Nov                BIT            NOT NULL,
    Is34Dec                BIT            NOT NULL,
    IsVoid                 BIT            NOT NULL,
    IsCorrected            BIT            NOT NULL,
    TaxYear                INT            NOT NULL,
    IsPrinted              BIT            NOT NULL,
    ClientId               VARCHAR (2)    NOT NULL,
    IsEFile                BIT            NOT NULL,
    IsFinished             BIT            NOT NULL,
    IsCOVERAGE             BIT);

-- ----------------------------------------------------------------------
-- Transmittals and summaries: 1094-B/C, 1096, W-3, W-3c
-- ----------------------------------------------------------------------
CREATE TABLE IrsFormData1094B (
    Id             INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    FilerId        INTEGER         NOT NULL REFERENCES Filer (Id),
    TotalFormCount INT             NOT NULL,
    ContactTitle   VARCHAR (40)    COLLATE NOCASE,
    FILING         VARCHAR (1)     COLLATE NOCASE);

CREATE TABLE IrsFormData1094C (
    Id                            INTEGER      PRIMARY KEY AUTOINCREMENT
                                               NOT NULL,
    FilerId                       INT          NOT NULL,
    FilerContactFirstName         NCHAR (20)   COLLATE NOCASE,
    FilerContactMI                NCHAR (1)    COLLATE NOCASE,
    FilerContactLastName          NCHAR (20)   COLLATE NOCASE,
    FilerContactSuffix            NCHAR (3)    COLLATE NOCASE,
    ProviderName                  NCHAR (75)   COLLATE NOCASE,
    ProviderEin                   NCHAR (10)   COLLATE NOCASE,
    ProviderStreet                NCHAR (75)   COLLATE NOCASE,
    ProviderCity                  NCHAR (29)   COLLATE NOCASE,
    ProviderState                 NCHAR (25)   COLLATE NOCASE,
    ProviderPostal                NCHAR (50)   COLLATE NOCASE,
    ProviderContactFirstName      NCHAR (20)   COLLATE NOCASE,
    ProviderContactMI             NCHAR (1)    COLLATE NOCASE,
    ProviderContactLastName       NCHAR (20)   COLLATE NOCASE,
    ProviderContactSuffix         NCHAR (3)    COLLATE NOCASE,
    ProviderPhone                 NCHAR (30)   COLLATE NOCASE,
    TotalFormCount                INT          NOT NULL,
    IsAuthoritative               BIT          NOT NULL,
    TotalFormForALE               INT,
    IsMemberALEgroup              BIT,
    IsQualifyingOffer             BIT          NOT NULL,
    IsSection4980h                BIT          NOT NULL,
    Is98percent                   BIT          NOT NULL,
    ContactTitle                  VARCHAR (40) COLLATE NOCASE,
    P3AllMonthsEssentialOffer     BIT,
    P3AllMonthsSection4980hCount  INT,
    P3AllMonthsALEmemberCount     INT,
    P3AllMonthsAggregatedGroup    BIT,
    P3AllMonthsSection4980hRelief BIT,
    P3JanEssentialOffer           BIT,
    P3JanSection4980hCount        INT,
    P3JanALEmemberCount           INT,
    P3JanAggregatedGroup          BIT,
    P3JanSection4980hRelief       BIT,
    P3FebEssentialOffer           BIT,
    P3FebSection4980hCount        INT,
    P3FebALEmemberCount           INT,
    P3FebAggregatedGroup          BIT,
    P3FebSection4980hRelief       BIT,
    P3MarEssentialOffer           BIT,
    P3MarSection4980hCount        INT,
    P3MarALEmemberCount           INT,
    P3MarAggregatedGroup          BIT,
    P3MarSection4980hRelief       BIT,
    P3AprilEssentialOffer         BIT,
    P3AprilSection4980hCount      INT,
    P3AprilALEmemberCount         INT,
    P3AprilAggregatedGroup        BIT,
    P3AprilSection4980hRelief     BIT,
    P3MayEssentialOffer           BIT,
    P3MaySection4980hCount        INT,
    P3MayALEmemberCount           INT,
    P3MayAggregatedGroup          BIT,
    P3MaySection4980hRelief       BIT,
    P3JuneEssentialOffer          BIT,
    P3JuneSection4980hCount       INT,
    P3JuneALEmemberCount          INT,
    P3JuneAggregatedGroup         BIT,
    P3JuneSection4980hRelief      BIT,
    P3JulyEssentialOffer          BIT,
    P3JulySection4980hCount       INT,
    P3JulyALEmemberCount          INT,
    P3JulyAggregatedGroup         BIT,
    P3JulySection4980hRelief      BIT,
    P3AugEssentialOffer           BIT,
    P3AugSection4980hCount        INT,
    P3AugALEmemberCount           INT,
    P3AugAggregatedGroup          BIT,
    P3AugSection4980hRelief       BIT,
    P3SepEssentialOffer           BIT,
    P3SepSection4980hCount        INT,
    P3SepALEmemberCount           INT,
    P3SepAggregatedGroup          BIT,
    P3SepSection4980hRelief       BIT,
    P3OctEssentialOffer           BIT,
    P3Octsection4980hCount        INT,
    P3OctALEmemberCount           INT,
    P3OctAggregatedGroup          BIT,
    P3OctSection4980hRelief       BIT,
    P3NovEssentialOffer           BIT,
    P3NovSection4980hCount        INT,
    P3NovALEmemberCount           INT,
    P3NovAggregatedGroup          BIT,
    P3NovSection4980hRelief       BIT,
    P3DecEssentialOffer           BIT,
    P3DecSection4980hCount        INT,
    P3DecALEmemberCount           INT,
    P3DecAggregatedGroup          BIT,
    P3DecSection4980hRelief       BIT,
    P4L36Name                     NCHAR (40)   COLLATE NOCASE,
    P4L36EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L37Name                     NCHAR (40)   COLLATE NOCASE,
    P4L37EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L38Name                     NCHAR (40)   COLLATE NOCASE,
    P4L38EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L39Name                     NCHAR (40)   COLLATE NOCASE,
    P4L39EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L40Name                     NCHAR (40)   COLLATE NOCASE,
    P4L40EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L41Name                     NCHAR (40)   COLLATE NOCASE,
    P4L41EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L42Name                     NCHAR (40)   COLLATE NOCASE,
    P4L42EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L43Name                     NCHAR (40)   COLLATE NOCASE,
    P4L43EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L44Name                     NCHAR (40)   COLLATE NOCASE,
    P4L44EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L45Name                     NCHAR (40)   COLLATE NOCASE,
    P4L45EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L46Name                     NCHAR (40)   COLLATE NOCASE,
    P4L46EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L47Name                     NCHAR (40)   COLLATE NOCASE,
    P4L47EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L48Name                     NCHAR (40)   COLLATE NOCASE,
    P4L48EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L49Name                     NCHAR (40)   COLLATE NOCASE,
    P4L49EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L50Name                     NCHAR (40)   COLLATE NOCASE,
    P4L50EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L51Name                     NCHAR (40)   COLLATE NOCASE,
    P4L51EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L52Name                     NCHAR (40)   COLLATE NOCASE,
    P4L52EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L53Name                     NCHAR (40)   COLLATE NOCASE,
    P4L53EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L54Name                     NCHAR (40)   COLLATE NOCASE,
    P4L54EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L55Name                     NCHAR (40)   COLLATE NOCASE,
    P4L55EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L56Name                     NCHAR (40)   COLLATE NOCASE,
    P4L56EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L57Name                     NCHAR (40)   COLLATE NOCASE,
    P4L57EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L58Name                     NCHAR (40)   COLLATE NOCASE,
    P4L58EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L59Name                     NCHAR (40)   COLLATE NOCASE,
    P4L59EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L60Name                     NCHAR (40)   COLLATE NOCASE,
    P4L60EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L61Name                     NCHAR (40)   COLLATE NOCASE,
    P4L61EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L62Name                     NCHAR (40)   COLLATE NOCASE,
    P4L62EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L63Name                     NCHAR (40)   COLLATE NOCASE,
    P4L63EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L64Name                     NCHAR (40)   COLLATE NOCASE,
    P4L64EIN                      NCHAR (10)   COLLATE NOCASE,
    P4L65Name                     NCHAR (40)   COLLATE NOCASE,
    P4L65EIN                      NCHAR (10)   COLLATE NOCASE,
    IsCorrected                   BIT          NOT NULL,
    FILING                        VARCHAR (1)  NOT NULL  COLLATE NOCASE,
    IsReserved                    BIT,
    ProviderReserved              NCHAR (40)   COLLATE NOCASE,
    IsEFile                       BIT          DEFAULT 0);

CREATE TABLE IrsFormData1096 (
    Id                            INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    FilerId                       INTEGER         NOT NULL REFERENCES Filer (Id),
    TotalFormCount                INT,
    FederalTaxWithheld            DECIMAL (13, 2),
    TotalReportedAmount           DECIMAL (13, 2),
    IsNonEeCompensationOn1099Misc BIT             DEFAULT (0),
    IsFiled1098                   BIT             NOT NULL DEFAULT (0),
    IsFiled1098E                  BIT             NOT NULL DEFAULT (0),
    IsFiled1098T                  BIT             NOT NULL DEFAULT (0),
    IsFiled1099A                  BIT             NOT NULL DEFAULT (0),
    IsFiled1099B                  BIT             NOT NULL DEFAULT (0),
    IsFiled1099C                  BIT             NOT NULL DEFAULT (0),
    IsFiled1099Cap                BIT             NOT NULL DEFAULT (0),
    IsFiled1099Div                BIT             NOT NULL DEFAULT (0),
    IsFiled1099G                  BIT             NOT NULL DEFAULT (0),
    IsFiled1099Int                BIT             NOT NULL DEFAULT (0),
    IsFiled1099Ltc                BIT             NOT NULL DEFAULT (0),
    IsFiled1099Misc               BIT             NOT NULL DEFAULT (0),
    IsFiled1099Oid                BIT             NOT NULL DEFAULT (0),
    IsFiled1099Patr               BIT             NOT NULL DEFAULT (0),
    IsFiled1099Q                  BIT             NOT NULL DEFAULT (0),
    IsFiled1099R                  BIT             NOT NULL DEFAULT (0),
    IsFiled1099S                  BIT             NOT NULL DEFAULT (0),
    IsFiled1099Sa                 BIT             NOT NULL DEFAULT (0),
    IsFiled3921                   BIT             NOT NULL DEFAULT (0),
    IsFiled3922                   BIT             NOT NULL DEFAULT (0),
    IsFiled5498                   BIT             NOT NULL DEFAULT (0),
    IsFiled5498Esa                BIT             NOT NULL DEFAULT (0),
    IsFiled5498Sa                 BIT             NOT NULL DEFAULT (0),
    IsFiledW2G                    BIT             NOT NULL DEFAULT (0),
    FILING                        VARCHAR (1)     COLLATE NOCASE);
CREATE INDEX IX_FK_IrsFormData1096Filer ON IrsFormData1096 (FilerId);

CREATE TABLE Temp1096 (
    FilerId                  INT,
    totalForms               INT,
    FederalIncomeTaxWithheld DECIMAL (13, 2),
    TotalAmount              DECIMAL (13, 2),
    WithNEC                  BIT);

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
    IsEfile                  BOOLEAN);

CREATE TABLE IrsFormDataW3C (
    Id                        INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    FilerId                   INT             NOT NULL,
    YearCorrected             INT,
    Is941                     BIT             DEFAULT (0),
    IsMilitary                BIT             DEFAULT (0),
    Is943                     BIT             DEFAULT (0),
    Is944                     BIT             DEFAULT (0),
    IsCT1                     BIT             DEFAULT (0),
    IsHouseHold               BIT             DEFAULT (0),
    IsMedicare                BIT             DEFAULT (0),
    IsNoneApply               BIT             DEFAULT (0),
    Is501cNon                 BIT             DEFAULT (0),
    IsStateNon501c            BIT             DEFAULT (0),
    IsState501c               BIT             DEFAULT (0),
    IsFedGov                  BIT             DEFAULT (0),
    IsSickPay                 BIT             DEFAULT (0),
    TotalFormCount            INT,
    EinCorrect                VARCHAR (200)   COLLATE NOCASE,
    EstablishmentCorrect      VARCHAR (30)    COLLATE NOCASE,
    StateIdCorrect            VARCHAR (20)    COLLATE NOCASE,
    EinReported               VARCHAR (200)   COLLATE NOCASE,
    EstablishmentReported     VARCHAR (30)    COLLATE NOCASE,
    StateIdReported           VARCHAR (20)    COLLATE NOCASE,
    WagesReported             DECIMAL (16, 2),
    WagesCorrect              DECIMAL (16, 2),
    FederalTaxReported        DECIMAL (16, 2),
    FederalTaxCorrect         DECIMAL (16, 2),
    SSwagesReported           DECIMAL (16, 2),
    SSwagesCorrect            DECIMAL (16, 2),
    SStaxReported             DECIMAL (16, 2),
    SStaxCorrect              DECIMAL (16, 2),
    MedicareWagesReported     DECIMAL (16, 2),
    MedicareWagesCorrect      DECIMAL (16, 2),
    MedicareTaxReported       DECIMAL (16, 2),
    MedicareTaxCorrect        DECIMAL (16, 2),
    SStipsReported            DECIMAL (16, 2),
    SStipsCorrect             DECIMAL (16, 2),
    AllocatedTipsReported     DECIMAL (16, 2),
    AllocatedTipsCorrect      DECIMAL (16, 2),
    DependentCareReported     DECIMAL (16, 2),
    DependentCareCorrect      DECIMAL (16, 2),
    NonqualifiedPlansReported DECIMAL (16, 2),
    NonqualifiedPlansCorrect  DECIMAL (16, 2),
    DeferredCompReported      DECIMAL (16, 2),
    DeferredCompCorrect       DECIMAL (16, 2),
    ThirdPartyTaxReported     DECIMAL (16, 2),
    ThirdPartyTaxCorrect      DECIMAL (16, 2),
    AmtStateWagesReported     DECIMAL (16, 2),
    AmtStateWagesCorrect      DECIMAL (16, 2),
    AmtStateTaxReported       DECIMAL (16, 2),
    AmtStateTaxCorrect        DECIMAL (16, 2),
    AmtLocalWagesReported     DECIMAL (16, 2),
    AmtLocalWagesCorrect      DECIMAL (16, 2),
    AmtLocalTaxReported       DECIMAL (16, 2),
    AmtLocalTaxCorrect        DECIMAL (16, 2),
    Explanation1              VARCHAR (200)   COLLATE NOCASE,
    Explanation2              VARCHAR (200)   COLLATE NOCASE,
    IsYes                     BIT             DEFAULT (0),
    IsNo                      BIT             DEFAULT (0),
    ReturnDate                DATE            COLLATE NOCASE,
    PreparerTitle             VARCHAR (50)    COLLATE NOCASE,
    FilingDate                DATE            COLLATE NOCASE,
    EmployerFaxNum            VARCHAR (30)    COLLATE NOCASE,
    FILING                    VARCHAR (1)     COLLATE NOCASE,
    StateCodeCorrect          VARCHAR (2)     COLLATE NOCASE,
    StateCodeReported         VARCHAR (2)     COLLATE NOCASE);

CREATE TABLE TempW3C (
    Id                        INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    FilerId                   INT,
    YearCorrected             INT,
    Is941                     BIT             DEFAULT (0),
    IsMilitary                BIT             DEFAULT (0),
    Is943                     BIT             DEFAULT (0),
    Is944                     BIT             DEFAULT (0),
    IsCT1                     BIT             DEFAULT (0),
    IsHouseHold               BIT             DEFAULT (0),
    IsMedicare                BIT             DEFAULT (0),
    IsNoneApply               BIT             DEFAULT (0),
    Is501cNon                 BIT             DEFAULT (0),
    IsStateNon501c            BIT             DEFAULT (0),
    IsState501c               BIT             DEFAULT (0),
    IsFedGov                  BIT             DEFAULT (0),
    IsSickPay                 BIT             DEFAULT (0),
    TotalFormCount            INT,
    EinCorrect                VARCHAR (200)   COLLATE NOCASE,
    EstablishmentCorrect      VARCHAR (30)    COLLATE NOCASE,
    StateIdCorrect            VARCHAR (20)    COLLATE NOCASE,
    EinReported               VARCHAR (200)   COLLATE NOCASE,
    EstablishmentReported     VARCHAR (30)    COLLATE NOCASE,
    StateIdReported           VARCHAR (20)    COLLATE NOCASE,
    WagesReported             DECIMAL (16, 2),
    WagesCorrect              DECIMAL (16, 2),
    FederalTaxReported        DECIMAL (16, 2),
    FederalTaxCorrect         DECIMAL (16, 2),
    SSwagesReported           DECIMAL (16, 2),
    SSwagesCorrect            DECIMAL (16, 2),
    SStaxReported             DECIMAL (16, 2),
    SStaxCorrect              DECIMAL (16, 2),
    MedicareWagesReported     DECIMAL (16, 2),
    MedicareWagesCorrect      DECIMAL (16, 2),
    MedicareTaxReported       DECIMAL (16, 2),
    MedicareTaxCorrect        DECIMAL (16, 2),
    SStipsReported            DECIMAL (16, 2),
    SStipsCorrect             DECIMAL (16, 2),
    AllocatedTipsReported     DECIMAL (16, 2),
    AllocatedTipsCorrect      DECIMAL (16, 2),
    DependentCareReported     DECIMAL (16, 2),
    DependentCareCorrect      DECIMAL (16, 2),
    NonqualifiedPlansReported DECIMAL (16, 2),
    NonqualifiedPlansCorrect  DECIMAL (16, 2),
    DeferredCompReported      DECIMAL (16, 2),
    DeferredCompCorrect       DECIMAL (16, 2),
    ThirdPartyTaxReported     DECIMAL (16, 2),
    ThirdPartyTaxCorrect      DECIMAL (16, 2),
    AmtStateWagesReported     DECIMAL (16, 2),
    AmtStateWagesCorrect      DECIMAL (16, 2),
    AmtStateTaxReported       DECIMAL (16, 2),
    AmtStateTaxCorrect        DECIMAL (16, 2),
    AmtLocalWagesReported     DECIMAL (16, 2),
    AmtLocalWagesCorrect      DECIMAL (16, 2),
    AmtLocalTaxReported       DECIMAL (16, 2),
    AmtLocalTaxCorrect        DECIMAL (16, 2),
    Explanation1              VARCHAR (200)   COLLATE NOCASE,
    Explanation2              VARCHAR (200)   COLLATE NOCASE,
    IsYes                     BIT             DEFAULT (0),
    IsNo                      BIT             DEFAULT (0),
    ReturnDate                DATE            COLLATE NOCASE,
    PreparerTitle             VARCHAR (50)    COLLATE NOCASE,
    FilingDate                DATE            COLLATE NOCASE,
    EmployerFaxNum            VARCHAR (30)    COLLATE NOCASE,
    FILING                    VARCHAR (1)     COLLATE NOCASE,
    StateCodeCorrect          VARCHAR (2)     COLLATE NOCASE,
    StateCodeReported         VARCHAR (2)     COLLATE NOCASE);

CREATE TABLE IrsFormW3c (
    Id                             INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    FilerId                        INT             NOT NULL,
    IsSickPay                      BIT,
    YearCorrected                  INT,
    EinCorrected                   VARCHAR (200)   COLLATE NOCASE,
    StateCodeReported              VARCHAR (2)     COLLATE NOCASE,
    EstablishmentReported          VARCHAR (30)    COLLATE NOCASE,
    EstablishmentCorrected         VARCHAR (30)    COLLATE NOCASE,
    StateIdReported                VARCHAR (20)    COLLATE NOCASE,
    Explanation1                   VARCHAR (200)   COLLATE NOCASE,
    Explanation2                   VARCHAR (200)   COLLATE NOCASE,
    IsYes                          BIT,
    IsNo                           BIT,
    ReturnDate                     DATE            COLLATE NOCASE,
    EmployerFaxNum                 VARCHAR (30)    COLLATE NOCASE,
    FILING                         VARCHAR (1)     COLLATE NOCASE,
    AmtThirdPartyIncomeTaxReported DECIMAL (16, 2),
    AmtThirdPartyIncomeTaxCorrect  DECIMAL (16, 2),
    OfficeOnly                     VARCHAR (30)    COLLATE NOCASE);

-- ----------------------------------------------------------------------
-- Preparer, edition, product keys, state IDs, deadlines
-- ----------------------------------------------------------------------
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

CREATE TABLE Setting (
    Id                         INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    SoftwareId                 INT,
    SoftwareTitle              VARCHAR (100)   COLLATE NOCASE,
    PriorVersion_DirectoryName VARCHAR (500)   COLLATE NOCASE,
    Status                     VARCHAR (50)    COLLATE NOCASE);

CREATE TABLE SoftwareProductKey (
    Id            INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    CodeNumber    VARCHAR (14)    COLLATE NOCASE,
    PartnerName   VARCHAR (100)   COLLATE NOCASE,
    PartnerSite   VARCHAR (200)   COLLATE NOCASE,
    SoftwareTitle VARCHAR (50)    COLLATE NOCASE);

CREATE TABLE UpdateControl (
    Id         INTEGER         PRIMARY KEY NOT NULL,
    UpdateDate DATE,
    Version    INT);

CREATE TABLE StateCode (
    Id        INTEGER    PRIMARY KEY AUTOINCREMENT NOT NULL,
    StateCode NCHAR (2)  COLLATE NOCASE,
    StateID   NCHAR (20) COLLATE NOCASE,
    FilerID   INT,
    Status   NCHAR (10) COLLATE NOCASE);

CREATE TABLE FilingDeadlines (
    Id               INTEGER      PRIMARY KEY AUTOINCREMENT
                                  NOT NULL,
    FormType         VARCHAR (20),
    RecipientCopy    VARCHAR (25),
    PaperFiling      VARCHAR (25),
    ElectronicFiling VARCHAR (25),
    SoftwareVersion  VARCHAR (25));

CREATE TABLE FormAlignment (
    Id               INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    AlignmentMeasure VARCHAR (50)    COLLATE NOCASE);

CREATE TABLE LogEFile (
    Id            INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    FilerId       INT             NOT NULL,
    TaxFormId     INT             NOT NULL,
    FileIndicator VARCHAR (10)    COLLATE NOCASE,
    TargetAgency  VARCHAR (10)    COLLATE NOCASE,
    TaxYear       INT             NOT NULL,
    PayYear       INT             NOT NULL,
    IsFiled       BIT             NOT NULL);

-- ----------------------------------------------------------------------
-- Lookup lists
-- ----------------------------------------------------------------------
CREATE TABLE lkupCountry (
    Id       INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    Code     VARCHAR (2)     COLLATE NOCASE,
    Name     VARCHAR (100)   COLLATE NOCASE,
    IsDelete VARCHAR (1)     COLLATE NOCASE);

CREATE TABLE ACACountry (
    Id           INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    Code         VARCHAR (2)     COLLATE NOCASE,
    Name         VARCHAR (100)   COLLATE NOCASE,
    IsSelfFiling BIT             NOT NULL DEFAULT (0));

CREATE TABLE lkupStateOrProvince (
    Id                  INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    CountryCode         VARCHAR (2)     COLLATE NOCASE,
    StateOrProvinceCode VARCHAR (2)     COLLATE NOCASE,
    Name                VARCHAR (50)    COLLATE NOCASE,
    IrsStateCode        VARCHAR (2)     COLLATE NOCASE);

CREATE TABLE lkupEinValidPrefix (
    Id        INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    EinPrefix VARCHAR (2)     COLLATE NOCASE,
    Location  VARCHAR (50)    COLLATE NOCASE);

CREATE TABLE lkupIrsForm (
    Id      INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    IrsForm VARCHAR (20)    COLLATE NOCASE);

CREATE TABLE lkupTaxForm (
    Id                  INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    Name                VARCHAR (20)    COLLATE NOCASE,
    NameMain            VARCHAR (10)    COLLATE NOCASE,
    NameSub             VARCHAR (10)    COLLATE NOCASE,
    ParentOrGroupFormId INT);

CREATE TABLE TemplateRelation (
    FormDBName  VARCHAR (50)    NOT NULL COLLATE NOCASE,
    FormType    VARCHAR (20)    NOT NULL COLLATE NOCASE,
    ExcelName   VARCHAR (100)   COLLATE NOCASE,
    FormBoxName VARCHAR (100)   COLLATE NOCASE,
    PRIMARY KEY (FormDBName, FormType));

-- ----------------------------------------------------------------------
-- Excel import errors, temporary and roll-over tables
-- ----------------------------------------------------------------------
CREATE TABLE ErrorExcel (
    Id         INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    FilerId    INT             REFERENCES Filer (Id),
    FormType   VARCHAR (20)    COLLATE NOCASE,
    RowNumber  INT,
    TaxId      VARCHAR (200)   COLLATE NOCASE,
    Name       VARCHAR (100)   COLLATE NOCASE,
    FieldName  VARCHAR (50)    COLLATE NOCASE,
    Message    VARCHAR (500)   COLLATE NOCASE,
    ImportDate DATE            COLLATE NOCASE);

CREATE TABLE TempBusinessEntity (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    EntityName1            VARCHAR (75)    COLLATE NOCASE,
    EntityName2            VARCHAR (75)    COLLATE NOCASE,
    EntityType             VARCHAR (20)    COLLATE NOCASE,
    Description            VARCHAR (200)   COLLATE NOCASE,
    AddressStreetLine1     VARCHAR (75)    COLLATE NOCASE,
    AddressStreetLine2     VARCHAR (75)    COLLATE NOCASE,
    AddressCity            VARCHAR (50)    COLLATE NOCASE,
    AddressStateOrProvince VARCHAR (50)    COLLATE NOCASE,
    AddressPostalCode      VARCHAR (20)    COLLATE NOCASE,
    AddressCountryCode     VARCHAR (2)     COLLATE NOCASE,
    Phone                  VARCHAR (20)    COLLATE NOCASE,
    Fax                    VARCHAR (20)    COLLATE NOCASE,
    EMail                  VARCHAR (100)   COLLATE NOCASE,
    TaxId                  VARCHAR (200)   COLLATE NOCASE,
    IsTaxIdSSN             BIT,
    CompOfficeCode         VARCHAR (4)     COLLATE NOCASE,
    CompContactName        VARCHAR (75)    COLLATE NOCASE,
    CompContactEmail       VARCHAR (100)   COLLATE NOCASE,
    CompKindOfPayer        VARCHAR (20)    COLLATE NOCASE,
    CompKindOfEmployer     VARCHAR (20)    COLLATE NOCASE,
    CompIsSelfComp         BIT,
    PersNameLast           VARCHAR (50)    COLLATE NOCASE,
    PersNameFirst          VARCHAR (50)    COLLATE NOCASE,
    PersNameMiddle         VARCHAR (50)    COLLATE NOCASE,
    PersNameSuffix         VARCHAR (10)    COLLATE NOCASE,
    ControlId              VARCHAR (20)    COLLATE NOCASE,
    StateId                VARCHAR (20)    COLLATE NOCASE);

CREATE TABLE TempFiler (
    Id            INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    FilerEntityId INTEGER         NOT NULL);

CREATE TABLE TempRecipient (
    Id                   INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientEntityId    INTEGER         NOT NULL,
    FilerId              INTEGER         NOT NULL,
    FilerRecipientNumber VARCHAR (20)    COLLATE NOCASE);

CREATE TABLE TempStateId (
    Id        INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    StateCode NCHAR (2)       COLLATE NOCASE,
    StateID   NCHAR (20)      COLLATE NOCASE,
    FilerID   INT);

CREATE TABLE TempStateData (
    StateCode           VARCHAR (2)     COLLATE NOCASE,
    StateId             VARCHAR (20)    COLLATE NOCASE,
    StateWages          DECIMAL (16, 2),
    StateTax            DECIMAL (16, 2),
    LocalWages          DECIMAL (16, 2),
    LocalTax            DECIMAL (16, 2),
    StateCodeCorrect    VARCHAR (2)     COLLATE NOCASE,
    StateIdCorrect      VARCHAR (20)    COLLATE NOCASE,
    StateWagesCorrected DECIMAL (16, 2),
    StateTaxCorrected   DECIMAL (16, 2),
    LocalWagesCorrected DECIMAL (16, 2),
    LocalTaxCorrected   DECIMAL (16, 2),
    FilerId             INT             NOT NULL,
    YearCorrected       INT);

CREATE TABLE TempEfileList (
        TIN         CHAR (11) NOT NULL,
        FirstName   CHAR (20),
        LastName    CHAR (20),
        CompanyName CHAR (40),
        EntityName1 CHAR (40),
        EntityName2 CHAR (40),
        FormType    CHAR (20)
    );

CREATE TABLE TempExportPayer (
        PId    INTEGER   NOT NULL,
        Id     INTEGER   NOT NULL,
        PFIN   CHAR (11) NOT NULL,
        PName  CHAR (40),
        RFIN   CHAR (11),
        RName1 CHAR (40),
        RName2 CHAR (40)
    );

-- ----------------------------------------------------------------------
-- Views whose SQL QueryBuilder gives (CreateView*)
-- ----------------------------------------------------------------------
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
         BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id;

CREATE VIEW viewForm1094BPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerState.Name AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone, t94b.TotalFormCount, t94b.ContactTitle, FilerEntity.CompContactName, t94b.FILING
      FROM BusinessEntity AS FilerEntity
           INNER JOIN
           Filer ON FilerEntity.Id = Filer.FilerEntityId
           INNER JOIN
           lkupStateOrProvince AS FilerState ON FilerEntity.AddressStateOrProvince = FilerState.StateOrProvinceCode
           INNER JOIN
           IrsFormData1094B AS t94b ON Filer.Id = t94b.FilerId
     ORDER BY P_NAME;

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
     ORDER BY P_NAME;

CREATE VIEW viewForm1095BPerRecipientPerFiler AS
       SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
          FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location,
          FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
          FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity,
          FilerEntity.AddressStateOrProvince AS FilerState,
          FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
          FilerEntity.Phone,
          RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
          RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
          RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
          Recipient.Id AS PERSID, RecipientEntity.AddressStreetLine1 AS RecAddress1,
          RecipientEntity.AddressStreetLine2 AS RecAddress2, RecipientEntity.AddressCity AS RecCity,
          RecipientEntity.AddressStateOrProvince AS RecState,
          RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
          IfNull(b95.RecipientDob, '') AS RecipientDob, b95.OriginCoverage,
          b95.EmployerName, b95.EmployerEin, b95.EmployerStreet, b95.EmployerCity,
          b95.EmployerState, b95.EmployerPostal,
          b95.L23_FirstName, b95.L23_MI, b95.L23_LastName, b95.L23_Suffix, b95.L23_TIN, ifnull(b95.L23_Dob, '') AS L23_Dob,
          b95.Is23AllMonths, b95.Is23Jan, b95.Is23Feb, b95.Is23Mar, b95.Is23April, b95.Is23May, b95.Is23June,
          b95.Is23July, b95.Is23Aug, b95.Is23Sep, b95.Is23Oct, b95.Is23Nov, b95.Is23Dec,
          b95.L24_FirstName, b95.L24_MI, b95.L24_LastName, b95.L24_Suffix, b95.L24_TIN, IfNull(b95.L24_Dob, '') AS L24_Dob,
          b95.Is24AllMonths, b95.Is24Jan, b95.Is24Feb, b95.Is24Mar, b95.Is24April, b95.Is24May, b95.Is24June,
          b95.Is24July, b95.Is24Aug, b95.Is24Sep, b95.Is24Oct, b95.Is24Nov, b95.Is24Dec,
          b95.L25_FirstName, b95.L25_MI, b95.L25_LastName, b95.L25_Suffix, b95.L25_TIN, IfNull(b95.L25_Dob, '') AS L25_Dob,
          b95.Is25AllMonths, b95.Is25Jan, b95.Is25Feb, b95.Is25Mar, b95.Is25April, b95.Is25May, b95.Is25June,
          b95.Is25July, b95.Is25Aug, b95.Is25Sep, b95.Is25Oct, b95.Is25Nov, b95.Is25Dec,
          b95.L26_FirstName, b95.L26_MI, b95.L26_LastName, b95.L26_Suffix, b95.L26_TIN, IfNull(b95.L26_Dob, '') AS L26_Dob,
          b95.Is26AllMonths, b95.Is26Jan, b95.Is26Feb, b95.Is26Mar, b95.Is26April, b95.Is26May, b95.Is26June,
          b95.Is26July, b95.Is26Aug, b95.Is26Sep, b95.Is26Oct, b95.Is26Nov, b95.Is26Dec,
          b95.L27_FirstName, b95.L27_MI, b95.L27_LastName, b95.L27_Suffix, b95.L27_TIN, IfNull(b95.L27_Dob, '') AS L27_Dob,
          b95.Is27AllMonths, b95.Is27Jan, b95.Is27Feb, b95.Is27Mar, b95.Is27April, b95.Is27May, b95.Is27June,
          b95.Is27July, b95.Is27Aug, b95.Is27Sep, b95.Is27Oct, b95.Is27Nov, b95.Is27Dec,
          b95.L28_FirstName, b95.L28_MI, b95.L28_LastName, b95.L28_Suffix, b95.L28_TIN, IfNull(b95.L28_Dob, '') AS L28_Dob,
          b95.Is28AllMonths, b95.Is28Jan, b95.Is28Feb, b95.Is28Mar, b95.Is28April, b95.Is28May, b95.Is28June,
          b95.Is28July, b95.Is28Aug, b95.Is28Sep, b95.Is28Oct, b95.Is28Nov, b95.Is28Dec,
          b95.L29_FirstName, b95.L29_MI, b95.L29_LastName, b95.L29_Suffix, b95.L29_TIN, IfNull(b95.L29_Dob, '') AS L29_Dob,
          b95.Is29AllMonths, b95.Is29Jan, b95.Is29Feb, b95.Is29Mar, b95.Is29April, b95.Is29May, b95.Is29June,
          b95.Is29July, b95.Is29Aug, b95.Is29Sep, b95.Is29Oct, b95.Is29Nov, b95.Is29Dec,
          b95.L30_FirstName, b95.L30_MI, b95.L30_LastName, b95.L30_Suffix, b95.L30_TIN, IfNull(b95.L30_Dob, '') AS L30_Dob,
          b95.Is30AllMonths, b95.Is30Jan, b95.Is30Feb, b95.Is30Mar, b95.Is30April, b95.Is30May, b95.Is30June,
          b95.Is30July, b95.Is30Aug, b95.Is30Sep, b95.Is30Oct, b95.Is30Nov, b95.Is30Dec,
          b95.L31_FirstName, b95.L31_MI, b95.L31_LastName, b95.L31_Suffix, b95.L31_TIN, IfNull(b95.L31_Dob, '') AS L31_Dob,
          b95.Is31AllMonths, b95.Is31Jan, b95.Is31Feb, b95.Is31Mar, b95.Is31April, b95.Is31May, b95.Is31June,
          b95.Is31July, b95.Is31Aug, b95.Is31Sep, b95.Is31Oct, b95.Is31Nov, b95.Is31Dec,
          b95.L32_FirstName, b95.L32_MI, b95.L32_LastName, b95.L32_Suffix, b95.L32_TIN, IfNull(b95.L32_Dob, '') AS L32_Dob,
          b95.Is32AllMonths, b95.Is32Jan, b95.Is32Feb, b95.Is32Mar, b95.Is32April, b95.Is32May, b95.Is32June,
          b95.Is32July, b95.Is32Aug, b95.Is32Sep, b95.Is32Oct, b95.Is32Nov, b95.Is32Dec,
          b95.L33_FirstName, b95.L33_MI, b95.L33_LastName, b95.L33_Suffix, b95.L33_TIN, IfNull(b95.L33_Dob, '') AS L33_Dob,
          b95.Is33AllMonths, b95.Is33Jan, b95.Is33Feb, b95.Is33Mar, b95.Is33April, b95.Is33May, b95.Is33June,
          b95.Is33July, b95.Is33Aug, b95.Is33Sep, b95.Is33Oct, b95.Is33Nov, b95.Is33Dec,
          b95.L34_FirstName, b95.L34_MI, b95.L34_LastName, b95.L34_Suffix, b95.L34_TIN, IfNull(b95.L34_Dob, '') AS L34_Dob,
          b95.Is34AllMonths, b95.Is34Jan, b95.Is34Feb, b95.Is34Mar, b95.Is34April, b95.Is34May, b95.Is34June,
          b95.Is34July, b95.Is34Aug, b95.Is34Sep, b95.Is34Oct, b95.Is34Nov, b95.Is34Dec,
          b95.L35_FirstName, b95.L35_MI, b95.L35_LastName, b95.L35_Suffix, b95.L35_TIN, IfNull(b95.L35_Dob, '') AS L35_Dob,
          b95.Is35AllMonths, b95.Is35Jan, b95.Is35Feb, b95.Is35Mar, b95.Is35April, b95.Is35May, b95.Is35June,
          b95.Is35July, b95.Is35Aug, b95.Is35Sep, b95.Is35Oct, b95.Is35Nov, b95.Is35Dec,
          b95.L36_FirstName, b95.L36_MI, b95.L36_LastName, b95.L36_Suffix, b95.L36_TIN, IfNull(b95.L36_Dob, '') AS L36_Dob,
          b95.Is36AllMonths, b95.Is36Jan, b95.Is36Feb, b95.Is36Mar, b95.Is36April, b95.Is36May, b95.Is36June,
          b95.Is36July, b95.Is36Aug, b95.Is36Sep, b95.Is36Oct, b95.Is36Nov, b95.Is36Dec,
          b95.L37_FirstName, b95.L37_MI, b95.L37_LastName, b95.L37_Suffix, b95.L37_TIN, IfNull(b95.L37_Dob, '') AS L37_Dob,
          b95.Is37AllMonths, b95.Is37Jan, b95.Is37Feb, b95.Is37Mar, b95.Is37April, b95.Is37May, b95.Is37June,
          b95.Is37July, b95.Is37Aug, b95.Is37Sep, b95.Is37Oct, b95.Is37Nov, b95.Is37Dec,
          b95.L38_FirstName, b95.L38_MI, b95.L38_LastName, b95.L38_Suffix, b95.L38_TIN, IfNull(b95.L38_Dob, '') AS L38_Dob,
          b95.Is38AllMonths, b95.Is38Jan, b95.Is38Feb, b95.Is38Mar, b95.Is38April, b95.Is38May, b95.Is38June,
          b95.Is38July, b95.Is38Aug, b95.Is38Sep, b95.Is38Oct, b95.Is38Nov, b95.Is38Dec,
          b95.L39_FirstName, b95.L39_MI, b95.L39_LastName, b95.L39_Suffix, b95.L39_TIN, IfNull(b95.L39_Dob, '') AS L39_Dob,
          b95.Is39AllMonths, b95.Is39Jan, b95.Is39Feb, b95.Is39Mar, b95.Is39April, b95.Is39May, b95.Is39June,
          b95.Is39July, b95.Is39Aug, b95.Is39Sep, b95.Is39Oct, b95.Is39Nov, b95.Is39Dec,
          b95.L40_FirstName, b95.L40_MI, b95.L40_LastName, b95.L40_Suffix, b95.L40_TIN, IfNull(b95.L40_Dob, '') AS L40_Dob,
          b95.Is40AllMonths, b95.Is40Jan, b95.Is40Feb, b95.Is40Mar, b95.Is40April, b95.Is40May, b95.Is40June,
          b95.Is40July, b95.Is40Aug, b95.Is40Sep, b95.Is40Oct, b95.Is40Nov, b95.Is40Dec,
          b95.IsVoid, b95.IsCorrected, b95.IsPrinted, b95.ClientId, b95.IsEFile, b95.IsFinished
     FROM BusinessEntity AS RecipientEntity
          INNER JOIN
          Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId
          INNER JOIN
          Filer ON Recipient.FilerId = Filer.Id
          INNER JOIN
          BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
          INNER JOIN
          IrsFormData1095B AS b95 ON Recipient.Id = b95.RecipientId
    WHERE (b95.IsFinished = 1)
    ORDER BY P_NAME, R_FNAME, R_SSN;

CREATE VIEW viewForm1095CPerRecipientPerFiler AS
       SELECT RecipientEntity.Id, Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone, RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           Recipient.Id AS PERSID, c95.IsCOVERAGE, c95.StartMonth,
          c95.CoverageAllMonths, c95.CoverageJan, c95.CoverageFeb, c95.CoverageMar, c95.CoverageApril, c95.CoverageMay, c95.CoverageJune,
          c95.CoverageJuly, c95.CoverageAug, c95.CoverageSep, c95.CoverageOct, c95.CoverageNov, c95.CoverageDec,
          c95.ContributionAllMonths, c95.ContributionJan, c95.ContributionFeb, c95.ContributionMar, c95.ContributionApril, c95.ContributionMay, c95.ContributionJune,
          c95.ContributionJuly, c95.ContributionAug, c95.ContributionSep, c95.ContributionOct, c95.ContributionNov, c95.ContributionDec,
          c95.Section4980hAllMonths, c95.Section4980hJan, c95.Section4980hFeb, c95.Section4980hMar, c95.Section4980hApril, c95.Section4980hMay, c95.Section4980hJune,
          c95.Section4980hJuly, c95.Section4980hAug, c95.Section4980hSep, c95.Section4980hOct, c95.Section4980hNov, c95.Section4980hDec,
          c95.L17_FirstName, c95.L17_MI, c95.L17_LastName, c95.L17_Suffix, c95.L17_TIN, IfNull(c95.L17_Dob, '') AS L17_Dob,
          c95.Is17AllMonths, c95.Is17Jan, c95.Is17Feb, c95.Is17Mar, c95.Is17April, c95.Is17May, c95.Is17June,
          c95.Is17July, c95.Is17Aug, c95.Is17Sep, c95.Is17Oct, c95.Is17Nov, c95.Is17Dec,
          c95.L18_FirstName, c95.L18_MI, c95.L18_LastName, c95.L18_Suffix, c95.L18_TIN, IfNull(c95.L18_Dob, '') AS L18_Dob,
          c95.Is18AllMonths, c95.Is18Jan, c95.Is18Feb, c95.Is18Mar, c95.Is18April, c95.Is18May, c95.Is18June,
          c95.Is18July, c95.Is18Aug, c95.Is18Sep, c95.Is18Oct, c95.Is18Nov, c95.Is18Dec,
          c95.L19_FirstName, c95.L19_MI, c95.L19_LastName, c95.L19_Suffix, c95.L19_TIN, IfNull(c95.L19_Dob, '') AS L19_Dob,
          c95.Is19AllMonths, c95.Is19Jan, c95.Is19Feb, c95.Is19Mar, c95.Is19April, c95.Is19May, c95.Is19June,
          c95.Is19July, c95.Is19Aug, c95.Is19Sep, c95.Is19Oct, c95.Is19Nov, c95.Is19Dec,
          c95.L20_FirstName, c95.L20_MI, c95.L20_LastName, c95.L20_Suffix, c95.L20_TIN, IfNull(c95.L20_Dob, '') AS L20_Dob,
          c95.Is20AllMonths, c95.Is20Jan, c95.Is20Feb, c95.Is20Mar, c95.Is20April, c95.Is20May, c95.Is20June,
          c95.Is20July, c95.Is20Aug, c95.Is20Sep, c95.Is20Oct, c95.Is20Nov, c95.Is20Dec,
          c95.L21_FirstName, c95.L21_MI, c95.L21_LastName, c95.L21_Suffix, c95.L21_TIN, IfNull(c95.L21_Dob, '') AS L21_Dob,
          c95.Is21AllMonths, c95.Is21Jan, c95.Is21Feb, c95.Is21Mar, c95.Is21April, c95.Is21May, c95.Is21June,
          c95.Is21July, c95.Is21Aug, c95.Is21Sep, c95.Is21Oct, c95.Is21Nov, c95.Is21Dec,
          c95.L22_FirstName, c95.L22_MI, c95.L22_LastName, c95.L22_Suffix, c95.L22_TIN, IfNull(c95.L22_Dob, '') AS L22_Dob,
          c95.Is22AllMonths, c95.Is22Jan, c95.Is22Feb, c95.Is22Mar, c95.Is22April, c95.Is22May, c95.Is22June,
          c95.Is22July, c95.Is22Aug, c95.Is22Sep, c95.Is22Oct, c95.Is22Nov, c95.Is22Dec,
          c95.L23_FirstName, c95.L23_MI, c95.L23_LastName, c95.L23_Suffix, c95.L23_TIN, IfNull(c95.L23_Dob, '') AS L23_Dob,
          c95.Is23AllMonths, c95.Is23Jan, c95.Is23Feb, c95.Is23Mar, c95.Is23April, c95.Is23May, c95.Is23June,
          c95.Is23July, c95.Is23Aug, c95.Is23Sep, c95.Is23Oct, c95.Is23Nov, c95.Is23Dec,
          c95.L24_FirstName, c95.L24_MI, c95.L24_LastName, c95.L24_Suffix, c95.L24_TIN, IfNull(c95.L24_Dob, '') AS L24_Dob,
          c95.Is24AllMonths, c95.Is24Jan, c95.Is24Feb, c95.Is24Mar, c95.Is24April, c95.Is24May, c95.Is24June,
          c95.Is24July, c95.Is24Aug, c95.Is24Sep, c95.Is24Oct, c95.Is24Nov, c95.Is24Dec,
          c95.L25_FirstName, c95.L25_MI, c95.L25_LastName, c95.L25_Suffix, c95.L25_TIN, IfNull(c95.L25_Dob, '') AS L25_Dob,
          c95.Is25AllMonths, c95.Is25Jan, c95.Is25Feb, c95.Is25Mar, c95.Is25April, c95.Is25May, c95.Is25June,
          c95.Is25July, c95.Is25Aug, c95.Is25Sep, c95.Is25Oct, c95.Is25Nov, c95.Is25Dec,
          c95.L26_FirstName, c95.L26_MI, c95.L26_LastName, c95.L26_Suffix, c95.L26_TIN, IfNull(c95.L26_Dob, '') AS L26_Dob,
          c95.Is26AllMonths, c95.Is26Jan, c95.Is26Feb, c95.Is26Mar, c95.Is26April, c95.Is26May, c95.Is26June,
          c95.Is26July, c95.Is26Aug, c95.Is26Sep, c95.Is26Oct, c95.Is26Nov, c95.Is26Dec,
          c95.L27_FirstName, c95.L27_MI, c95.L27_LastName, c95.L27_Suffix, c95.L27_TIN, IfNull(c95.L27_Dob, '') AS L27_Dob,
          c95.Is27AllMonths, c95.Is27Jan, c95.Is27Feb, c95.Is27Mar, c95.Is27April, c95.Is27May, c95.Is27June,
          c95.Is27July, c95.Is27Aug, c95.Is27Sep, c95.Is27Oct, c95.Is27Nov, c95.Is27Dec,
          c95.L28_FirstName, c95.L28_MI, c95.L28_LastName, c95.L28_Suffix, c95.L28_TIN, IfNull(c95.L28_Dob, '') AS L28_Dob,
          c95.Is28AllMonths, c95.Is28Jan, c95.Is28Feb, c95.Is28Mar, c95.Is28April, c95.Is28May, c95.Is28June,
          c95.Is28July, c95.Is28Aug, c95.Is28Sep, c95.Is28Oct, c95.Is28Nov, c95.Is28Dec,
          c95.L29_FirstName, c95.L29_MI, c95.L29_LastName, c95.L29_Suffix, c95.L29_TIN, IfNull(c95.L29_Dob, '') AS L29_Dob,
          c95.Is29AllMonths, c95.Is29Jan, c95.Is29Feb, c95.Is29Mar, c95.Is29April, c95.Is29May, c95.Is29June,
          c95.Is29July, c95.Is29Aug, c95.Is29Sep, c95.Is29Oct, c95.Is29Nov, c95.Is29Dec,
          c95.L30_FirstName, c95.L30_MI, c95.L30_LastName, c95.L30_Suffix, c95.L30_TIN, IfNull(c95.L30_Dob, '') AS L30_Dob,
          c95.Is30AllMonths, c95.Is30Jan, c95.Is30Feb, c95.Is30Mar, c95.Is30April, c95.Is30May, c95.Is30June,
          c95.Is30July, c95.Is30Aug, c95.Is30Sep, c95.Is30Oct, c95.Is30Nov, c95.Is30Dec,
          c95.L31_FirstName, c95.L31_MI, c95.L31_LastName, c95.L31_Suffix, c95.L31_TIN, IfNull(c95.L31_Dob, '') AS L31_Dob,
          c95.Is31AllMonths, c95.Is31Jan, c95.Is31Feb, c95.Is31Mar, c95.Is31April, c95.Is31May, c95.Is31June,
          c95.Is31July, c95.Is31Aug, c95.Is31Sep, c95.Is31Oct, c95.Is31Nov, c95.Is31Dec,
          c95.L32_FirstName, c95.L32_MI, c95.L32_LastName, c95.L32_Suffix, c95.L32_TIN, IfNull(c95.L32_Dob, '') AS L32_Dob,
          c95.Is32AllMonths, c95.Is32Jan, c95.Is32Feb, c95.Is32Mar, c95.Is32April, c95.Is32May, c95.Is32June,
          c95.Is32July, c95.Is32Aug, c95.Is32Sep, c95.Is32Oct, c95.Is32Nov, c95.Is32Dec,
          c95.L33_FirstName, c95.L33_MI, c95.L33_LastName, c95.L33_Suffix, c95.L33_TIN, IfNull(c95.L33_Dob, '') AS L33_Dob,
          c95.Is33AllMonths, c95.Is33Jan, c95.Is33Feb, c95.Is33Mar, c95.Is33April, c95.Is33May, c95.Is33June,
          c95.Is33July, c95.Is33Aug, c95.Is33Sep, c95.Is33Oct, c95.Is33Nov, c95.Is33Dec,
          c95.L34_FirstName, c95.L34_MI, c95.L34_LastName, c95.L34_Suffix, c95.L34_TIN, IfNull(c95.L34_Dob, '') AS L34_Dob,
          c95.Is34AllMonths, c95.Is34Jan, c95.Is34Feb, c95.Is34Mar, c95.Is34April, c95.Is34May, c95.Is34June,
          c95.Is34July, c95.Is34Aug, c95.Is34Sep, c95.Is34Oct, c95.Is34Nov, c95.Is34Dec,
          c95.IsVoid, c95.IsCorrected, c95.IsPrinted, c95.ClientId, c95.IsEFile, c95.IsFinished
     FROM BusinessEntity AS RecipientEntity
          INNER JOIN
          Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId
          INNER JOIN
          Filer ON Recipient.FilerId = Filer.Id
          INNER JOIN
          BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
          INNER JOIN
          IrsFormData1095C AS c95 ON Recipient.Id = c95.RecipientId
    WHERE (c95.IsFinished = 1)
    ORDER BY P_NAME, R_SSN, R_FNAME;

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
    ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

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
    ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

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
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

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
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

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
    ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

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
    ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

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
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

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
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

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
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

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
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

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
    ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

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
    ORDER BY P_NAME, R_SSN, R_FNAME;

-- ----------------------------------------------------------------------
-- Form views with no SQL in QueryBuilder, in the same style
-- ----------------------------------------------------------------------
CREATE VIEW viewForm1098ePerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, e98.IsFinished AS FINISHED,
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
           e98.ClientId AS ID_CLIENT, e98.AccountNumber AS ACCT_NO, e98.AmtLoanInterest AS INTEREST,
           e98.IsFeeIncluded AS FeeIncluded, e98.IsVoid, e98.IsCorrected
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
           IrsFormData1098E AS e98 ON Recipient.Id = e98.RecipientId
     WHERE (e98.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

CREATE VIEW viewForm1099aPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, a99.IsFinished AS FINISHED,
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
           a99.ClientId AS ID_CLIENT, a99.AccountNumber AS ACCT_NO,
           ifnull(a99.AcquisitionDate, '') AS AcquisitionDate, a99.AmtBalance AS Balance,
           a99.AmtFairMarket AS FairMarket, a99.IsLiable AS Liabilities, a99.Description1 AS Desc1,
           a99.Description2 AS Desc2, a99.Description3 AS Desc3, a99.IsVoid, a99.IsCorrected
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
           IrsFormData1099A AS a99 ON Recipient.Id = a99.RecipientId
     WHERE (a99.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

CREATE VIEW viewForm1099CapPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, cap99.IsFinished AS FINISHED,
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
           cap99.ClientId AS ID_CLIENT, cap99.AccountNumber AS ACCT_NO,
           ifnull(cap99.DateOfSale, '') AS DateOfSale, cap99.AmtAggregate, cap99.NumberOfShares,
           cap99.StockClass, cap99.Description1 AS Desc1, cap99.Description2 AS Desc2, cap99.IsVoid,
           cap99.IsCorrected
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
           IrsFormData1099Cap AS cap99 ON Recipient.Id = cap99.RecipientId
     WHERE (cap99.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

CREATE VIEW viewForm1099gPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, g99.IsFinished AS FINISHED,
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
           g99.ClientId AS ID_CLIENT, g99.AccountNumber AS ACCT_NO,
           g99.AmtUnemployment AS Unemployment, g99.AmtStateRefunds AS StateRefunds,
           g99.Box2TaxYear, g99.AmtFederalTax AS FederalTax, g99.AmtRTAA AS RTAA,
           g99.AmtGrants AS Grants, g99.AmtAgriculture AS Agriculture, g99.IsTradeIncome,
           g99.AmtMarketGain AS MarketGain, g99.State1, g99.State2, g99.StateIDNo1, g99.StateIDNo2,
           g99.StateTaxWithheld1, g99.StateTaxWithheld2, g99.IsVoid, g99.IsCorrected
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
           IrsFormData1099G AS g99 ON Recipient.Id = g99.RecipientId
     WHERE (g99.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

CREATE VIEW viewForm1099OidPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, oid99.IsFinished AS FINISHED,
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
           oid99.ClientId AS ID_CLIENT, oid99.AccountNumber AS ACCT_NO, oid99.IsFATCA,
           oid99.IsSecondTaxIdNoticed AS IsSecondNoticed, oid99.AmtOriginalIssue AS OriginalIssue,
           oid99.AmtPeriodicInterest AS PeriodicInterest, oid99.AmtPenalty AS Penalty,
           oid99.AmtFederalTax AS FederalTax, oid99.AmtMaketDiscount AS MaketDiscount,
           oid99.AmtAcquisition AS Acquisition, oid99.Description1, oid99.Description2,
           oid99.AmtUsTreasury AS UsTreasury, oid99.AmtExpenses AS Expenses,
           oid99.AmtBondPremium AS BondPremium, oid99.AmtExemptOID AS ExemptOID, oid99.State1,
           oid99.State2, oid99.StateIDNo1, oid99.StateIDNo2, oid99.StateTaxWithheld1,
           oid99.StateTaxWithheld2, oid99.IsVoid, oid99.IsCorrected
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
           IrsFormData1099Oid AS oid99 ON Recipient.Id = oid99.RecipientId
     WHERE (oid99.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

CREATE VIEW viewForm1099PatrPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, p99.IsFinished AS FINISHED,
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
           p99.ClientId AS ID_CLIENT, p99.AccountNumber AS ACCT_NO,
           p99.IsSecondTaxIdNoticed AS IsSecondNoticed, p99.AmtPatronage AS Patronage,
           p99.AmtNonPatronage AS NonPatronage, p99.AmtPerUnit AS PerUnit,
           p99.AmtFederalTax AS FederalTax, p99.AmtRedemption AS Redemption,
           p99.AmtDomestic AS Domestic, p99.AmtInvestment AS Investment,
           p99.AmtWorkCredit AS WorkCredit, p99.AmtAdjustment AS Adjustment,
           p99.AmtOtherCredits AS OtherCredits, p99.OtherCredits AS OtherDesc, p99.IsVoid,
           p99.IsCorrected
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
           IrsFormData1099Patr AS p99 ON Recipient.Id = p99.RecipientId
     WHERE (p99.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

CREATE VIEW viewForm1099qPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, q99.IsFinished AS FINISHED,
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
           q99.ClientId AS ID_CLIENT, q99.AccountNumber AS ACCT_NO,
           q99.AmtGrossDistribution AS GrossDistribution, q99.AmtEarnings AS Earnings,
           q99.AmtBasis AS Basis, q99.IsTrustee, q99.IsPrivate, q99.IsState, q99.IsCoverdell,
           q99.IsBeneficiary, q99.AmtFairMarket AS FairMarket, q99.DistributionCode AS DistribCode,
           q99.IsVoid, q99.IsCorrected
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
           IrsFormData1099Q AS q99 ON Recipient.Id = q99.RecipientId
     WHERE (q99.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

CREATE VIEW viewForm1099SaPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, sa99.IsFinished AS FINISHED,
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
           sa99.ClientId AS ID_CLIENT, sa99.AccountNumber AS ACCT_NO,
           sa99.AmtGrossDistribution AS GrossDistribution, sa99.AmtEarnings AS Earnings,
           sa99.DistributionCode, sa99.AmtFairMarket AS FairMaket, sa99.IsHSA,
           sa99.IsArcherMSA AS IsArcherHSA, sa99.IsMaMSA AS IsMaHSA, sa99.IsVoid, sa99.IsCorrected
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
           IrsFormData1099Sa AS sa99 ON Recipient.Id = sa99.RecipientId
     WHERE (sa99.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

CREATE VIEW viewForm3921PerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, t3921.IsFinished AS FINISHED,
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
           t3921.ClientId AS ID_CLIENT, t3921.AccountNumber AS ACCT_NO,
           ifnull(t3921.DateGranted, '') AS DateGranted,
           ifnull(t3921.DateExercised, '') AS DateExercised,
           t3921.AmtExercisePrice AS ExercisePrice, t3921.AmtFairMarket AS FairMarket,
           t3921.NumberOfShares AS Shares, t3921.PropertyDesc1, t3921.PropertyDesc2,
           t3921.PropertyDesc3, t3921.PropertyDesc4, t3921.IsVoid, t3921.IsCorrected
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
           IrsFormData3921 AS t3921 ON Recipient.Id = t3921.RecipientId
     WHERE (t3921.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

CREATE VIEW viewForm3922PerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, t3922.IsFinished AS FINISHED,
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
           t3922.ClientId AS ID_CLIENT, t3922.AccountNumber AS ACCT_NO,
           ifnull(t3922.DateGranted, '') AS DateGranted,
           ifnull(t3922.DateExercised, '') AS DateExercised, t3922.AmtFMVGrant AS FMVGrant,
           t3922.AmtFMVExercise AS FMVExercise, t3922.AmtExercisePrice AS ExercisePrice,
           t3922.NumberOfShares AS Shares, ifnull(t3922.DateTransferred, '') AS DateTransferred,
           t3922.AmtDeterminedOption AS DeterminedOption, t3922.IsVoid, t3922.IsCorrected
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
           IrsFormData3922 AS t3922 ON Recipient.Id = t3922.RecipientId
     WHERE (t3922.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

CREATE VIEW viewForm5498PerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, t5498.IsFinished AS FINISHED,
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
           t5498.ClientId AS ID_CLIENT, t5498.AccountNumber AS ACCT_NO,
           t5498.AmtIraContributions AS IraContributions, t5498.AmtRollover AS Rollover,
           t5498.AmtRothIraConversion AS RothIraConversion,
           t5498.AmtRecharacterized AS Recharacterized, t5498.AmtFairMarket AS FairMarket,
           t5498.AmtLifeInsurance AS LifeInsurance, t5498.IsIRA, t5498.IsSEP, t5498.IsSIMPLE,
           t5498.IsRothIRA, t5498.AmtSEP, t5498.AmtSIMPLE, t5498.AmtRothIRA, t5498.IsRMD,
           ifnull(t5498.DateRMD, '') AS DateRMD, t5498.AmtRMD, t5498.AmtPostponed AS Postponed,
           t5498.YearPostponed, t5498.CodePostponed, t5498.AmtRepayments AS Repayments,
           t5498.CodeRepayments, t5498.AmtAssetFairMarket AS AssetFairMarket, t5498.CodeAsset,
           t5498.IsVoid, t5498.IsCorrected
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
           IrsFormData5498 AS t5498 ON Recipient.Id = t5498.RecipientId
     WHERE (t5498.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

CREATE VIEW viewForm5498EsaPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, esa98.IsFinished AS FINISHED,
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
           esa98.ClientId AS ID_CLIENT, esa98.AccountNumber AS ACCT_NO, esa98.AmtESA,
           esa98.AmtRollover AS Rollover, esa98.IsVoid, esa98.IsCorrected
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
           IrsFormData5498Esa AS esa98 ON Recipient.Id = esa98.RecipientId
     WHERE (esa98.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

CREATE VIEW viewForm5498SaPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, sa98.IsFinished AS FINISHED,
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
           sa98.ClientId AS ID_CLIENT, sa98.AccountNumber AS ACCT_NO,
           sa98.AmtTotalContributions AS TotalContributions,
           sa98.AmtContributionCurrentYear AS ContributionCurrentYear,
           sa98.AmtContributionNextYear AS ContributionNextYear, sa98.AmtRollover AS Rollover,
           sa98.AmtFairMarket AS FairMarket, sa98.IsHSA, sa98.IsArcherMSA, sa98.IsMaMSA,
           sa98.IsVoid, sa98.IsCorrected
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
           IrsFormData5498Sa AS sa98 ON Recipient.Id = sa98.RecipientId
     WHERE (sa98.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

CREATE VIEW viewFormW2CPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, W2c.IsFinished AS FINISHED,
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
           W2c.ClientId, W2c.TaxYear, W2c.YearCorrected, W2c.IsCorrectedNameOrSSN, W2c.ReportedSSN,
           W2c.ReportedName, W2c.WagesReported, W2c.WagesCorrect, W2c.FederalTaxReported,
           W2c.FederalTaxCorrect, W2c.SSwagesReported, W2c.SSwagesCorrect, W2c.SStaxReported,
           W2c.SStaxCorrect, W2c.MedicareWagesReported, W2c.MedicareWagesCorrect,
           W2c.MedicareTaxReported, W2c.MedicareTaxCorrect, W2c.SStipsReported, W2c.SStipsCorrect,
           W2c.AllocatedTipsReported, W2c.AllocatedTipsCorrect, W2c.DependentCareReported,
           W2c.DependentCareCorrect, W2c.NonqualifiedPlansReported, W2c.NonqualifiedPlansCorrect,
           W2c.ReportedCodeA, W2c.CorrectCodeA, W2c.ReportedCodeB, W2c.CorrectCodeB,
           W2c.ReportedCodeC, W2c.CorrectCodeC, W2c.ReportedCodeD, W2c.CorrectCodeD,
           W2c.ReportedAmtA, W2c.CorrectAmtA, W2c.ReportedAmtB, W2c.CorrectAmtB, W2c.ReportedAmtC,
           W2c.CorrectAmtC, W2c.ReportedAmtD, W2c.CorrectAmtD, W2c.ReportedCodeAyear,
           W2c.CorrectCodeAyear, W2c.ReportedCodeBYear, W2c.CorrectCodeBYear, W2c.ReportedCodeCYear,
           W2c.CorrectCodeCYear, W2c.ReportedCodeDYear, W2c.CorrectCodeDYear,
           W2c.IsStatutoryEmployeeReported, W2c.IsStatutoryEmployeeCorrect,
           W2c.IsRetirementPlanReported, W2c.IsRetirementPlanCorrect,
           W2c.IsThirdPartySickPayReported, W2c.IsThirdPartySickPayCorrect, W2c.OtherLine1Reported,
           W2c.OtherAmt1Reported, W2c.OtherLine1Correct, W2c.OtherAmt1Correct,
           W2c.OtherLine2Reported, W2c.OtherAmt2Reported, W2c.OtherLine2Correct,
           W2c.OtherAmt2Correct, W2c.OtherLine3Reported, W2c.OtherAmt3Reported,
           W2c.OtherLine3Correct, W2c.OtherAmt3Correct, W2c.StateCode1Reported,
           W2c.StateCode1Correct, W2c.StateId1Reported, W2c.StateId1Correct,
           W2c.AmtStateWages1Reported, W2c.AmtStateWages1Correct, W2c.AmtStateTax1Reported,
           W2c.AmtStateTax1Correct, W2c.AmtLocalWages1Reported, W2c.AmtLocalWages1Correct,
           W2c.AmtLocalTax1Reported, W2c.AmtLocalTax1Correct, W2c.LocalityName1Reported,
           W2c.LocalityName1Correct, W2c.StateCode2Reported, W2c.StateCode2Correct,
           W2c.StateId2Reported, W2c.StateId2Correct, W2c.AmtStateWages2Reported,
           W2c.AmtStateWages2Correct, W2c.AmtStateTax2Reported, W2c.AmtStateTax2Correct,
           W2c.AmtLocalWages2Reported, W2c.AmtLocalWages2Correct, W2c.AmtLocalTax2Reported,
           W2c.AmtLocalTax2Correct, W2c.LocalityName2Reported, W2c.LocalityName2Correct, W2c.IsVoid,
           W2c.IsEFile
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
           IrsFormDataW2c AS W2c ON Recipient.Id = W2c.RecipientId
     WHERE (W2c.IsFinished = 1)
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;

-- ----------------------------------------------------------------------
-- Totals per filer (finished forms only), one view per form
-- ----------------------------------------------------------------------
CREATE VIEW IrsForm1098Totals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtMortgageInterest) AS INTEREST,
           SUM(frm.AmtOutstanding) AS OutstandingMortgage,
           SUM(frm.AmtOverPaid) AS OVERPAID,
           SUM(frm.AmtInsurance) AS INSURANCE,
           SUM(frm.AmtPointPaid) AS POINTPAID,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1098 AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1098eTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtLoanInterest) AS INTEREST,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1098E AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1098tTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtTuition) AS Tuition,
           SUM(frm.AmtRelatedExpenses) AS RelatedExpenses,
           SUM(frm.AmtAdjustments) AS Adjusted,
           SUM(frm.AmtGrants) AS Grants,
           SUM(frm.AmtAdjustPriorYear) AS AmtAdjustPriorYear,
           SUM(frm.AmtRefund) AS AmtRefund,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1098t AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099aTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtBalance) AS Balance,
           SUM(frm.AmtFairMarket) AS FairMarket,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099A AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099bTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtProceeds) AS Proceeds,
           SUM(frm.AmtCost) AS Costs,
           SUM(frm.AmtMarketDiscount) AS Market,
           SUM(frm.AmtWashSales) AS WashSales,
           SUM(frm.AmtFederalTax) AS FedTax,
           SUM(frm.AmtCurrentClosedContract) AS CurrentClosedContract,
           SUM(frm.AmtPriorOpenContract) AS PriorOpenContract,
           SUM(frm.AmtCurrentOpenContract) AS CurrentOpenContract,
           SUM(frm.AmtAggregateProfit) AS AggregateProfit,
           SUM(frm.AmtBartering) AS Bartering,
           SUM(frm.StateTaxWithheld1) AS StateTax1,
           SUM(frm.StateTaxWithheld2) AS StateTax2,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099b AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099CapTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtAggregate) AS AmtAggregate,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099Cap AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099cTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtDebt) AS AmtDebt,
           SUM(frm.AmtInterest) AS Interest,
           SUM(frm.AmtFairMarket) AS Market,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099c AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099DivTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtTotalDividends) AS AmtTotalDividends,
           SUM(frm.AmtQualifiedDividends) AS AmtQualifiedDividends,
           SUM(frm.AmtTotalCapital) AS AmtTotalCapital,
           SUM(frm.AmtSec1250Gain) AS AmtSec1250Gain,
           SUM(frm.AmtSec1202Gain) AS AmtSec1202Gain,
           SUM(frm.AmtCollectibles) AS AmtCollectibles,
           SUM(frm.AmtNonDividend) AS AmtNonDividend,
           SUM(frm.AmtFederalTax) AS AmtFederalTax,
           SUM(frm.AmtSection199A) AS AmtSection199A,
           SUM(frm.AmtExpenses) AS AmtExpenses,
           SUM(frm.AmtForeignTax) AS AmtForeignTax,
           SUM(frm.AmtCashLiquidation) AS AmtCashLiquidation,
           SUM(frm.AmtNonCashLiquidation) AS AmtNonCashLiquidation,
           SUM(frm.AmtExemptInterest) AS AmtExemptInterest,
           SUM(frm.AmtBondInterest) AS AmtBondInterest,
           SUM(frm.StateTaxWithheld1) AS StateTaxWithheld1,
           SUM(frm.StateTaxWithheld2) AS StateTaxWithheld2,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099Div AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099GTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtUnemployment) AS Unemployment,
           SUM(frm.AmtStateRefunds) AS StateRefunds,
           SUM(frm.AmtFederalTax) AS FederalTax,
           SUM(frm.AmtRTAA) AS RTAA,
           SUM(frm.AmtGrants) AS Grants,
           SUM(frm.AmtAgriculture) AS Agriculture,
           SUM(frm.AmtMarketGain) AS MarketGain,
           SUM(frm.StateTaxWithheld1) AS StateTaxWithheld1,
           SUM(frm.StateTaxWithheld2) AS StateTaxWithheld2,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099G AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099IntTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.InterestIncome) AS InterestIncome,
           SUM(frm.EarlyWithdrawal) AS EarlyWithdrawal,
           SUM(frm.USSavingsAndTreas) AS USSavingsAndTreas,
           SUM(frm.FederalIncome) AS FederalIncome,
           SUM(frm.Investment) AS Investment,
           SUM(frm.ForeignTax) AS ForeignTax,
           SUM(frm.TaxExempt) AS TaxExempt,
           SUM(frm.SpecifiedPrivate) AS SpecifiedPrivate,
           SUM(frm.MarketDiscount) AS MarketDiscount,
           SUM(frm.BondPremium) AS BondPremium,
           SUM(frm.BondPremiumOnTreasury) AS BondPremiumOnTreasury,
           SUM(frm.BondPremiumOnTaxExempt) AS BondPremiumOnTaxExempt,
           SUM(frm.StateTaxWithheld1) AS StateTaxWithheld1,
           SUM(frm.StateTaxWithheld2) AS StateTaxWithheld2,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099Int AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099LtcTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtGrossBenefits) AS GrossBenefits,
           SUM(frm.AmtDeathBenefits) AS DeathBenefits,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099Ltc AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099miscTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtRent) AS RENTS,
           SUM(frm.AmtRoyalties) AS ROYALTY,
           SUM(frm.AmtOtherIncome) AS OTHER_INC,
           SUM(frm.AmtFederalIncomeTaxWithheld) AS FEDTX_WH,
           SUM(frm.AmtFishingBoatProceeds) AS FISH_BOAT,
           SUM(frm.AmtMedicalPayments) AS MED_PMTS,
           SUM(frm.AmtNonEeCompensation) AS NONEE_COM,
           SUM(frm.AmtSubstitutePayInLieuDivOrInt) AS SUB_PMTS,
           SUM(frm.AmtCropInsuranceProceeds) AS CROP_INS,
           SUM(frm.AmtExcessGoldParachutePmt) AS PARACHUTE,
           SUM(frm.AmtGrossProceedsPaidAttorney) AS ATTORNEYPAID,
           SUM(frm.AmtSection409ADeferrals) AS Deferral409A,
           SUM(frm.AmtSection409AIncome) AS Income409A,
           SUM(frm.AmtTaxWithheldState01) AS STATETX1,
           SUM(frm.AmtTaxWithheldState02) AS STATETX2,
           SUM(frm.AmtIncomeState01) AS STATEINC1,
           SUM(frm.AmtIncomeState02) AS STATEINC2,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099Misc AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099OidTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtOriginalIssue) AS OriginalIssue,
           SUM(frm.AmtPeriodicInterest) AS PeriodicInterest,
           SUM(frm.AmtPenalty) AS Penalty,
           SUM(frm.AmtFederalTax) AS FederalTax,
           SUM(frm.AmtMaketDiscount) AS MaketDiscount,
           SUM(frm.AmtAcquisition) AS Acquisition,
           SUM(frm.AmtUsTreasury) AS UsTreasury,
           SUM(frm.AmtExpenses) AS Expenses,
           SUM(frm.AmtBondPremium) AS BondPremium,
           SUM(frm.AmtExemptOID) AS ExemptOID,
           SUM(frm.StateTaxWithheld1) AS StateTaxWithheld1,
           SUM(frm.StateTaxWithheld2) AS StateTaxWithheld2,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099Oid AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099PatrTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtPatronage) AS Patronage,
           SUM(frm.AmtNonPatronage) AS NonPatronage,
           SUM(frm.AmtPerUnit) AS PerUnit,
           SUM(frm.AmtFederalTax) AS FederalTax,
           SUM(frm.AmtRedemption) AS Redemption,
           SUM(frm.AmtDomestic) AS Domestic,
           SUM(frm.AmtInvestment) AS Investment,
           SUM(frm.AmtWorkCredit) AS WorkCredit,
           SUM(frm.AmtAdjustment) AS Adjustment,
           SUM(frm.AmtOtherCredits) AS OtherCredits,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099Patr AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099QTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtGrossDistribution) AS GrossDistribution,
           SUM(frm.AmtEarnings) AS Earnings,
           SUM(frm.AmtBasis) AS Basis,
           SUM(frm.AmtFairMarket) AS FairMarket,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099Q AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099rTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtGrossDistribution) AS AmtGrossDistribution,
           SUM(frm.AmtTaxable) AS AmtTaxable,
           SUM(frm.AmtCapitalGain) AS AmtCapitalGain,
           SUM(frm.AmtFederalTax) AS AmtFederalTax,
           SUM(frm.AmtInsurance) AS AmtInsurance,
           SUM(frm.AmtSecurities) AS AmtSecurities,
           SUM(frm.AmtOther) AS AmtOther,
           SUM(frm.AmtTotalContribution) AS AmtTotalContribution,
           SUM(frm.AmtToIRR) AS AmtToIRR,
           SUM(frm.StateTaxWithheld1) AS StateTaxWithheld1,
           SUM(frm.StateTaxWithheld2) AS StateTaxWithheld2,
           SUM(frm.StateDistribution1) AS StateDistribution1,
           SUM(frm.StateDistribution2) AS StateDistribution2,
           SUM(frm.LocalTaxWithheld1) AS LocalTaxWithheld1,
           SUM(frm.LocalTaxWithheld2) AS LocalTaxWithheld2,
           SUM(frm.LocalDistribution1) AS LocalDistribution1,
           SUM(frm.LocalDistribution2) AS LocalDistribution2,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099R AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099SaTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtGrossDistribution) AS GrossDistribution,
           SUM(frm.AmtEarnings) AS Earnings,
           SUM(frm.AmtFairMarket) AS FairMaket,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099Sa AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm1099sTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtGrossProceeds) AS AmtGrossProceeds,
           SUM(frm.AmtRealEstateTax) AS AmtRealEstateTax,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData1099S AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm3921Totals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtExercisePrice) AS ExercisePrice,
           SUM(frm.AmtFairMarket) AS FairMarket,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData3921 AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm3922Totals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtFMVGrant) AS FMVGrant,
           SUM(frm.AmtFMVExercise) AS FMVExercise,
           SUM(frm.AmtExercisePrice) AS ExercisePrice,
           SUM(frm.AmtDeterminedOption) AS DeterminedOption,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData3922 AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm5498esaTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtESA) AS AmtESA,
           SUM(frm.AmtRollover) AS Rollover,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData5498Esa AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm5498SaTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtTotalContributions) AS TotalContributions,
           SUM(frm.AmtContributionCurrentYear) AS ContributionCurrentYear,
           SUM(frm.AmtContributionNextYear) AS ContributionNextYear,
           SUM(frm.AmtRollover) AS Rollover,
           SUM(frm.AmtFairMarket) AS FairMarket,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData5498Sa AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsForm5498Totals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtIraContributions) AS IraContributions,
           SUM(frm.AmtRollover) AS Rollover,
           SUM(frm.AmtRothIraConversion) AS RothIraConversion,
           SUM(frm.AmtRecharacterized) AS Recharacterized,
           SUM(frm.AmtFairMarket) AS FairMarket,
           SUM(frm.AmtLifeInsurance) AS LifeInsurance,
           SUM(frm.AmtSEP) AS AmtSEP,
           SUM(frm.AmtSIMPLE) AS AmtSIMPLE,
           SUM(frm.AmtRothIRA) AS AmtRothIRA,
           SUM(frm.AmtRMD) AS AmtRMD,
           SUM(frm.AmtPostponed) AS Postponed,
           SUM(frm.AmtRepayments) AS Repayments,
           SUM(frm.AmtAssetFairMarket) AS AssetFairMarket,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormData5498 AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsFormW2gTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtReportWinnings) AS ReportWinnings,
           SUM(frm.AmtFederalTax) AS FederalTax,
           SUM(frm.AmtWagerWinnings) AS WagerWinnings,
           SUM(frm.StateWinnings) AS StateWinnings,
           SUM(frm.StateTaxWithheld) AS StateTaxWithheld,
           SUM(frm.LocalWinnings) AS LocalWinnings,
           SUM(frm.LocalTaxWithheld) AS LocalTaxWithheld,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormDataW2g AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

CREATE VIEW IrsFormW2Totals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, frm.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           SUM(frm.AmtWages) AS Wages,
           SUM(frm.AmtFedIncomeTWH) AS FEDTX_WH,
           SUM(frm.AmtSSWages) AS SS_WAGES,
           SUM(frm.AmtSSTWH) AS SSTX_WH,
           SUM(frm.AmtMedicareWagesTips) AS MED_WAGES,
           SUM(frm.AmtMedicareTWH) AS MEDTX_WH,
           SUM(frm.AmtSSTips) AS SS_TIPS,
           SUM(frm.AmtAllocatedTips) AS ALLOC_TIPS,
           SUM(frm.AmtDependentCareBenefits) AS DEP_BENF,
           SUM(frm.AmtNonqualifiedPlans) AS NON_PLAN,
           SUM(frm.AmtA) AS AmtA,
           SUM(frm.AmtB) AS AmtB,
           SUM(frm.AmtC) AS AmtC,
           SUM(frm.AmtD) AS AmtD,
           SUM(frm.OtherAmtLine1) AS OtherAmtLine1,
           SUM(frm.OtherAmtLine2) AS OtherAmtLine2,
           SUM(frm.OtherAmtLine3) AS OtherAmtLine3,
           SUM(frm.AmtStateWages1) AS AmtStateWages1,
           SUM(frm.AmtStateWages2) AS AmtStateWages2,
           SUM(frm.AmtStateIncome1) AS AmtStateIncome1,
           SUM(frm.AmtStateIncome2) AS AmtStateIncome2,
           SUM(frm.AmtLocalWages1) AS AmtLocalWages1,
           SUM(frm.AmtLocalWages2) AS AmtLocalWages2,
           SUM(frm.AmtLocalIncome1) AS AmtLocalIncome1,
           SUM(frm.AmtLocalIncome2) AS AmtLocalIncome2,
           COUNT(frm.Id) AS CountOfCOMPFEDID
      FROM Filer
           INNER JOIN
           Recipient ON Filer.Id = Recipient.FilerId
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           LEFT OUTER JOIN
           IrsFormDataW2 AS frm ON Recipient.Id = frm.RecipientId
     GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, frm.IsFinished, Filer.Id
    HAVING (frm.IsFinished = 1);

-- ----------------------------------------------------------------------
-- Other views
-- ----------------------------------------------------------------------
CREATE VIEW vwRecipients AS
    SELECT Recipient.Id, Recipient.FilerId, Recipient.RecipientEntityId, Recipient.FilerRecipientNumber,
           BusinessEntity.EntityName1, BusinessEntity.EntityName2, BusinessEntity.EntityType, BusinessEntity.Description, BusinessEntity.AddressStreetLine1, BusinessEntity.AddressStreetLine2, BusinessEntity.AddressCity, BusinessEntity.AddressStateOrProvince, BusinessEntity.AddressPostalCode, BusinessEntity.AddressCountryCode, BusinessEntity.Phone, BusinessEntity.Fax, BusinessEntity.EMail, BusinessEntity.TaxId, BusinessEntity.IsTaxIdSSN, BusinessEntity.CompOfficeCode, BusinessEntity.CompContactName, BusinessEntity.CompContactEmail, BusinessEntity.CompKindOfPayer, BusinessEntity.CompKindOfEmployer, BusinessEntity.CompIsSelfComp, BusinessEntity.PersNameLast, BusinessEntity.PersNameFirst, BusinessEntity.PersNameMiddle, BusinessEntity.PersNameSuffix, BusinessEntity.ControlId, BusinessEntity.StateId
      FROM Recipient
           INNER JOIN
           BusinessEntity ON Recipient.RecipientEntityId = BusinessEntity.Id;

CREATE VIEW viewTempFilers AS
    SELECT TempFiler.Id, TempFiler.FilerEntityId,
           TempBusinessEntity.EntityName1, TempBusinessEntity.EntityName2, TempBusinessEntity.EntityType, TempBusinessEntity.Description, TempBusinessEntity.AddressStreetLine1, TempBusinessEntity.AddressStreetLine2, TempBusinessEntity.AddressCity, TempBusinessEntity.AddressStateOrProvince, TempBusinessEntity.AddressPostalCode, TempBusinessEntity.AddressCountryCode, TempBusinessEntity.Phone, TempBusinessEntity.Fax, TempBusinessEntity.EMail, TempBusinessEntity.TaxId, TempBusinessEntity.IsTaxIdSSN, TempBusinessEntity.CompOfficeCode, TempBusinessEntity.CompContactName, TempBusinessEntity.CompContactEmail, TempBusinessEntity.CompKindOfPayer, TempBusinessEntity.CompKindOfEmployer, TempBusinessEntity.CompIsSelfComp, TempBusinessEntity.PersNameLast, TempBusinessEntity.PersNameFirst, TempBusinessEntity.PersNameMiddle, TempBusinessEntity.PersNameSuffix, TempBusinessEntity.ControlId, TempBusinessEntity.StateId
      FROM TempFiler
           INNER JOIN
           TempBusinessEntity ON TempFiler.FilerEntityId = TempBusinessEntity.Id;

CREATE VIEW viewTempRecipients AS
    SELECT TempRecipient.Id, TempRecipient.FilerId, TempRecipient.RecipientEntityId, TempRecipient.FilerRecipientNumber,
           TempBusinessEntity.EntityName1, TempBusinessEntity.EntityName2, TempBusinessEntity.EntityType, TempBusinessEntity.Description, TempBusinessEntity.AddressStreetLine1, TempBusinessEntity.AddressStreetLine2, TempBusinessEntity.AddressCity, TempBusinessEntity.AddressStateOrProvince, TempBusinessEntity.AddressPostalCode, TempBusinessEntity.AddressCountryCode, TempBusinessEntity.Phone, TempBusinessEntity.Fax, TempBusinessEntity.EMail, TempBusinessEntity.TaxId, TempBusinessEntity.IsTaxIdSSN, TempBusinessEntity.CompOfficeCode, TempBusinessEntity.CompContactName, TempBusinessEntity.CompContactEmail, TempBusinessEntity.CompKindOfPayer, TempBusinessEntity.CompKindOfEmployer, TempBusinessEntity.CompIsSelfComp, TempBusinessEntity.PersNameLast, TempBusinessEntity.PersNameFirst, TempBusinessEntity.PersNameMiddle, TempBusinessEntity.PersNameSuffix, TempBusinessEntity.ControlId, TempBusinessEntity.StateId
      FROM TempRecipient
           INNER JOIN
           TempBusinessEntity ON TempRecipient.RecipientEntityId = TempBusinessEntity.Id;

CREATE VIEW vwExcelErrors AS
    SELECT ErrorExcel.Id, ErrorExcel.FilerId, FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           ErrorExcel.FormType, ErrorExcel.RowNumber, ErrorExcel.TaxId, ErrorExcel.Name, ErrorExcel.FieldName,
           ErrorExcel.Message, ifnull(ErrorExcel.ImportDate, '') AS ImportDate
      FROM ErrorExcel
           LEFT OUTER JOIN
           Filer ON ErrorExcel.FilerId = Filer.Id
           LEFT OUTER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
     ORDER BY ErrorExcel.FormType, ErrorExcel.RowNumber;

-- ----------------------------------------------------------------------
-- Seed data
-- ----------------------------------------------------------------------
INSERT INTO Preparer (Id, PreparerEntityId, ProductKey, SoftwareTitle, ProductName, IsAccountCreated, hasTutorials, IsEfileGuide,
                      IsTestPrint, showEFileMessage, isCorrectMessage, IsEfilePromoted, IsRegistered, IsUsed, IsEfilePopUp, OptionToEfile)
VALUES (1, NULL, '', NULL, NULL, 0, 0, 0, 1, 0, 1, 0, 0, 0, 1, 'NotNow');

INSERT INTO Setting (Id, SoftwareId, SoftwareTitle, PriorVersion_DirectoryName, Status) VALUES (1, 1, 'LaserLink for 2018', NULL, NULL);

INSERT INTO UpdateControl (Id, UpdateDate, Version) VALUES (1, date('now'), 1);

INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1094-B', 'N/A', 'February 28', 'April 1', '13');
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
    INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('W-3', 'N/A', 'January 31', 'January 31', '12');

INSERT INTO lkupCountry (Code, Name, IsDelete) VALUES
    ('AF', 'AFGHANISTAN', ''),
    ('AX', 'ALAND ISLANDS', ''),
    ('AL', 'ALBANIA', ''),
    ('DZ', 'ALGERIA', ''),
    ('AS', 'AMERICAN SAMOA', ''),
    ('AD', 'ANDORRA', ''),
    ('AO', 'ANGOLA', ''),
    ('AI', 'ANGUILLA', ''),
    ('AQ', 'ANTARCTICA', ''),
    ('AG', 'ANTIGUA AND BARBUDA', ''),
    ('AR', 'ARGENTINA', ''),
    ('AM', 'ARMENIA', ''),
    ('AW', 'ARUBA', ''),
    ('AU', 'AUSTRALIA', ''),
    ('AT', 'AUSTRIA', ''),
    ('AZ', 'AZERBAIJAN', ''),
    ('BS', 'BAHAMAS', ''),
    ('BH', 'BAHRAIN', ''),
    ('BD', 'BANGLADESH', ''),
    ('BB', 'BARBADOS', ''),
    ('BY', 'BELARUS', ''),
    ('BE', 'BELGIUM', ''),
    ('BZ', 'BELIZE', ''),
    ('BJ', 'BENIN', ''),
    ('BM', 'BERMUDA', ''),
    ('BT', 'BHUTAN', ''),
    ('BO', 'BOLIVIA, PLURINATIONAL STATE OF', ''),
    ('BQ', 'BONAIRE, SINT EUSTATIUS AND SABA', ''),
    ('BA', 'BOSNIA AND HERZEGOVINA', ''),
    ('BW', 'BOTSWANA', ''),
    ('BV', 'BOUVET ISLAND', ''),
    ('BR', 'BRAZIL', ''),
    ('IO', 'BRITISH INDIAN OCEAN TERRITORY', ''),
    ('BN', 'BRUNEI DARUSSALAM', ''),
    ('BG', 'BULGARIA', ''),
    ('BF', 'BURKINA FASO', ''),
    ('BI', 'BURUNDI', ''),
    ('CV', 'CABO VERDE', ''),
    ('KH', 'CAMBODIA', ''),
    ('CM', 'CAMEROON', ''),
    ('CA', 'CANADA', ''),
    ('KY', 'CAYMAN ISLANDS', ''),
    ('CF', 'CENTRAL AFRICAN REPUBLIC', ''),
    ('TD', 'CHAD', ''),
    ('CL', 'CHILE', ''),
    ('CN', 'CHINA', ''),
    ('CX', 'CHRISTMAS ISLAND', ''),
    ('CC', 'COCOS (KEELING) ISLANDS', ''),
    ('CO', 'COLOMBIA', ''),
    ('KM', 'COMOROS', ''),
    ('CG', 'CONGO', ''),
    ('CD', 'CONGO, THE DEMOCRATIC REPUBLIC OF THE', ''),
    ('CK', 'COOK ISLANDS', ''),
    ('CR', 'COSTA RICA', ''),
    ('CI', 'COTE D''IVOIRE', ''),
    ('HR', 'CROATIA', ''),
    ('CU', 'CUBA', ''),
    ('CW', 'CURACAO', ''),
    ('CY', 'CYPRUS', ''),
    ('CZ', 'CZECHIA', ''),
    ('DK', 'DENMARK', ''),
    ('DJ', 'DJIBOUTI', ''),
    ('DM', 'DOMINICA', ''),
    ('DO', 'DOMINICAN REPUBLIC', ''),
    ('EC', 'ECUADOR', ''),
    ('EG', 'EGYPT', ''),
    ('SV', 'EL SALVADOR', ''),
    ('GQ', 'EQUATORIAL GUINEA', ''),
    ('ER', 'ERITREA', ''),
    ('EE', 'ESTONIA', ''),
    ('SZ', 'ESWATINI', ''),
    ('ET', 'ETHIOPIA', ''),
    ('FK', 'FALKLAND ISLANDS (MALVINAS)', ''),
    ('FO', 'FAROE ISLANDS', ''),
    ('FJ', 'FIJI', ''),
    ('FI', 'FINLAND', ''),
    ('FR', 'FRANCE', ''),
    ('GF', 'FRENCH GUIANA', ''),
    ('PF', 'FRENCH POLYNESIA', ''),
    ('TF', 'FRENCH SOUTHERN TERRITORIES', ''),
    ('GA', 'GABON', ''),
    ('GM', 'GAMBIA', ''),
    ('GE', 'GEORGIA', ''),
    ('DE', 'GERMANY', ''),
    ('GH', 'GHANA', ''),
    ('GI', 'GIBRALTAR', ''),
    ('GR', 'GREECE', ''),
    ('GL', 'GREENLAND', ''),
    ('GD', 'GRENADA', ''),
    ('GP', 'GUADELOUPE', ''),
    ('GU', 'GUAM', ''),
    ('GT', 'GUATEMALA', ''),
    ('GG', 'GUERNSEY', ''),
    ('GN', 'GUINEA', ''),
    ('GW', 'GUINEA-BISSAU', ''),
    ('GY', 'GUYANA', ''),
    ('HT', 'HAITI', ''),
    ('HM', 'HEARD ISLAND AND MCDONALD ISLANDS', ''),
    ('VA', 'HOLY SEE (VATICAN CITY STATE)', ''),
    ('HN', 'HONDURAS', ''),
    ('HK', 'HONG KONG', ''),
    ('HU', 'HUNGARY', ''),
    ('IS', 'ICELAND', ''),
    ('IN', 'INDIA', ''),
    ('ID', 'INDONESIA', ''),
    ('IR', 'IRAN, ISLAMIC REPUBLIC OF', ''),
    ('IQ', 'IRAQ', ''),
    ('IE', 'IRELAND', ''),
    ('IM', 'ISLE OF MAN', ''),
    ('IL', 'ISRAEL', ''),
    ('IT', 'ITALY', ''),
    ('JM', 'JAMAICA', ''),
    ('JP', 'JAPAN', ''),
    ('JE', 'JERSEY', ''),
    ('JO', 'JORDAN', ''),
    ('KZ', 'KAZAKHSTAN', ''),
    ('KE', 'KENYA', ''),
    ('KI', 'KIRIBATI', ''),
    ('KP', 'KOREA, DEMOCRATIC PEOPLE''S REPUBLIC OF', ''),
    ('KR', 'KOREA, REPUBLIC OF', ''),
    ('KW', 'KUWAIT', ''),
    ('KG', 'KYRGYZSTAN', ''),
    ('LA', 'LAO PEOPLE''S DEMOCRATIC REPUBLIC', ''),
    ('LV', 'LATVIA', ''),
    ('LB', 'LEBANON', ''),
    ('LS', 'LESOTHO', ''),
    ('LR', 'LIBERIA', ''),
    ('LY', 'LIBYA', ''),
    ('LI', 'LIECHTENSTEIN', ''),
    ('LT', 'LITHUANIA', ''),
    ('LU', 'LUXEMBOURG', ''),
    ('MO', 'MACAO', ''),
    ('MG', 'MADAGASCAR', ''),
    ('MW', 'MALAWI', ''),
    ('MY', 'MALAYSIA', ''),
    ('MV', 'MALDIVES', ''),
    ('ML', 'MALI', ''),
    ('MT', 'MALTA', ''),
    ('MH', 'MARSHALL ISLANDS', ''),
    ('MQ', 'MARTINIQUE', ''),
    ('MR', 'MAURITANIA', ''),
    ('MU', 'MAURITIUS', ''),
    ('YT', 'MAYOTTE', ''),
    ('MX', 'MEXICO', ''),
    ('FM', 'MICRONESIA, FEDERATED STATES OF', ''),
    ('MD', 'MOLDOVA, REPUBLIC OF', ''),
    ('MC', 'MONACO', ''),
    ('MN', 'MONGOLIA', ''),
    ('ME', 'MONTENEGRO', ''),
    ('MS', 'MONTSERRAT', ''),
    ('MA', 'MOROCCO', ''),
    ('MZ', 'MOZAMBIQUE', ''),
    ('MM', 'MYANMAR', ''),
    ('NA', 'NAMIBIA', ''),
    ('NR', 'NAURU', ''),
    ('NP', 'NEPAL', ''),
    ('NL', 'NETHERLANDS', ''),
    ('NC', 'NEW CALEDONIA', ''),
    ('NZ', 'NEW ZEALAND', ''),
    ('NI', 'NICARAGUA', ''),
    ('NE', 'NIGER', ''),
    ('NG', 'NIGERIA', ''),
    ('NU', 'NIUE', ''),
    ('NF', 'NORFOLK ISLAND', ''),
    ('MK', 'NORTH MACEDONIA', ''),
    ('MP', 'NORTHERN MARIANA ISLANDS', ''),
    ('NO', 'NORWAY', ''),
    ('OM', 'OMAN', ''),
    ('PK', 'PAKISTAN', ''),
    ('PW', 'PALAU', ''),
    ('PS', 'PALESTINE, STATE OF', ''),
    ('PA', 'PANAMA', ''),
    ('PG', 'PAPUA NEW GUINEA', ''),
    ('PY', 'PARAGUAY', ''),
    ('PE', 'PERU', ''),
    ('PH', 'PHILIPPINES', ''),
    ('PN', 'PITCAIRN', ''),
    ('PL', 'POLAND', ''),
    ('PT', 'PORTUGAL', ''),
    ('PR', 'PUERTO RICO', ''),
    ('QA', 'QATAR', ''),
    ('RE', 'REUNION', ''),
    ('RO', 'ROMANIA', ''),
    ('RU', 'RUSSIAN FEDERATION', ''),
    ('RW', 'RWANDA', ''),
    ('BL', 'SAINT BARTHELEMY', ''),
    ('SH', 'SAINT HELENA, ASCENSION AND TRISTAN DA CUNHA', ''),
    ('KN', 'SAINT KITTS AND NEVIS', ''),
    ('LC', 'SAINT LUCIA', ''),
    ('MF', 'SAINT MARTIN (FRENCH PART)', ''),
    ('PM', 'SAINT PIERRE AND MIQUELON', ''),
    ('VC', 'SAINT VINCENT AND THE GRENADINES', ''),
    ('WS', 'SAMOA', ''),
    ('SM', 'SAN MARINO', ''),
    ('ST', 'SAO TOME AND PRINCIPE', ''),
    ('SA', 'SAUDI ARABIA', ''),
    ('SN', 'SENEGAL', ''),
    ('RS', 'SERBIA', ''),
    ('SC', 'SEYCHELLES', ''),
    ('SL', 'SIERRA LEONE', ''),
    ('SG', 'SINGAPORE', ''),
    ('SX', 'SINT MAARTEN (DUTCH PART)', ''),
    ('SK', 'SLOVAKIA', ''),
    ('SI', 'SLOVENIA', ''),
    ('SB', 'SOLOMON ISLANDS', ''),
    ('SO', 'SOMALIA', ''),
    ('ZA', 'SOUTH AFRICA', ''),
    ('GS', 'SOUTH GEORGIA AND THE SOUTH SANDWICH ISLANDS', ''),
    ('SS', 'SOUTH SUDAN', ''),
    ('ES', 'SPAIN', ''),
    ('LK', 'SRI LANKA', ''),
    ('SD', 'SUDAN', ''),
    ('SR', 'SURINAME', ''),
    ('SJ', 'SVALBARD AND JAN MAYEN', ''),
    ('SE', 'SWEDEN', ''),
    ('CH', 'SWITZERLAND', ''),
    ('SY', 'SYRIAN ARAB REPUBLIC', ''),
    ('TW', 'TAIWAN, PROVINCE OF CHINA', ''),
    ('TJ', 'TAJIKISTAN', ''),
    ('TZ', 'TANZANIA, UNITED REPUBLIC OF', ''),
    ('TH', 'THAILAND', ''),
    ('TL', 'TIMOR-LESTE', ''),
    ('TG', 'TOGO', ''),
    ('TK', 'TOKELAU', ''),
    ('TO', 'TONGA', ''),
    ('TT', 'TRINIDAD AND TOBAGO', ''),
    ('TN', 'TUNISIA', ''),
    ('TR', 'TURKIYE', ''),
    ('TM', 'TURKMENISTAN', ''),
    ('TC', 'TURKS AND CAICOS ISLANDS', ''),
    ('TV', 'TUVALU', ''),
    ('UG', 'UGANDA', ''),
    ('UA', 'UKRAINE', ''),
    ('AE', 'UNITED ARAB EMIRATES', ''),
    ('GB', 'UNITED KINGDOM', ''),
    ('US', 'UNITED STATES', ''),
    ('UM', 'UNITED STATES MINOR OUTLYING ISLANDS', ''),
    ('UY', 'URUGUAY', ''),
    ('UZ', 'UZBEKISTAN', ''),
    ('VU', 'VANUATU', ''),
    ('VE', 'VENEZUELA, BOLIVARIAN REPUBLIC OF', ''),
    ('VN', 'VIET NAM', ''),
    ('VG', 'VIRGIN ISLANDS, BRITISH', ''),
    ('VI', 'VIRGIN ISLANDS, U.S.', ''),
    ('WF', 'WALLIS AND FUTUNA', ''),
    ('EH', 'WESTERN SAHARA', ''),
    ('YE', 'YEMEN', ''),
    ('ZM', 'ZAMBIA', ''),
    ('ZW', 'ZIMBABWE', '');

INSERT INTO ACACountry (Code, Name, IsSelfFiling) VALUES
    ('AF', 'AFGHANISTAN', 0),
    ('AX', 'ALAND ISLANDS', 0),
    ('AL', 'ALBANIA', 0),
    ('DZ', 'ALGERIA', 0),
    ('AD', 'ANDORRA', 0),
    ('AO', 'ANGOLA', 0),
    ('AI', 'ANGUILLA', 0),
    ('AQ', 'ANTARCTICA', 0),
    ('AG', 'ANTIGUA AND BARBUDA', 0),
    ('AR', 'ARGENTINA', 0),
    ('AM', 'ARMENIA', 0),
    ('AW', 'ARUBA', 0),
    ('AU', 'AUSTRALIA', 0),
    ('AT', 'AUSTRIA', 0),
    ('AZ', 'AZERBAIJAN', 0),
    ('BS', 'BAHAMAS', 0),
    ('BH', 'BAHRAIN', 0),
    ('BD', 'BANGLADESH', 0),
    ('BB', 'BARBADOS', 0),
    ('BY', 'BELARUS', 0),
    ('BE', 'BELGIUM', 0),
    ('BZ', 'BELIZE', 0),
    ('BJ', 'BENIN', 0),
    ('BM', 'BERMUDA', 0),
    ('BT', 'BHUTAN', 0),
    ('BO', 'BOLIVIA, PLURINATIONAL STATE OF', 0),
    ('BQ', 'BONAIRE, SINT EUSTATIUS AND SABA', 0),
    ('BA', 'BOSNIA AND HERZEGOVINA', 0),
    ('BW', 'BOTSWANA', 0),
    ('BV', 'BOUVET ISLAND', 0),
    ('BR', 'BRAZIL', 0),
    ('IO', 'BRITISH INDIAN OCEAN TERRITORY', 0),
    ('BN', 'BRUNEI DARUSSALAM', 0),
    ('BG', 'BULGARIA', 0),
    ('BF', 'BURKINA FASO', 0),
    ('BI', 'BURUNDI', 0),
    ('CV', 'CABO VERDE', 0),
    ('KH', 'CAMBODIA', 0),
    ('CM', 'CAMEROON', 0),
    ('CA', 'CANADA', 0),
    ('KY', 'CAYMAN ISLANDS', 0),
    ('CF', 'CENTRAL AFRICAN REPUBLIC', 0),
    ('TD', 'CHAD', 0),
    ('CL', 'CHILE', 0),
    ('CN', 'CHINA', 0),
    ('CX', 'CHRISTMAS ISLAND', 0),
    ('CC', 'COCOS (KEELING) ISLANDS', 0),
    ('CO', 'COLOMBIA', 0),
    ('KM', 'COMOROS', 0),
    ('CG', 'CONGO', 0),
    ('CD', 'CONGO, THE DEMOCRATIC REPUBLIC OF THE', 0),
    ('CK', 'COOK ISLANDS', 0),
    ('CR', 'COSTA RICA', 0),
    ('CI', 'COTE D''IVOIRE', 0),
    ('HR', 'CROATIA', 0),
    ('CU', 'CUBA', 0),
    ('CW', 'CURACAO', 0),
    ('CY', 'CYPRUS', 0),
    ('CZ', 'CZECHIA', 0),
    ('DK', 'DENMARK', 0),
    ('DJ', 'DJIBOUTI', 0),
    ('DM', 'DOMINICA', 0),
    ('DO', 'DOMINICAN REPUBLIC', 0),
    ('EC', 'ECUADOR', 0),
    ('EG', 'EGYPT', 0),
    ('SV', 'EL SALVADOR', 0),
    ('GQ', 'EQUATORIAL GUINEA', 0),
    ('ER', 'ERITREA', 0),
    ('EE', 'ESTONIA', 0),
    ('SZ', 'ESWATINI', 0),
    ('ET', 'ETHIOPIA', 0),
    ('FK', 'FALKLAND ISLANDS (MALVINAS)', 0),
    ('FO', 'FAROE ISLANDS', 0),
    ('FJ', 'FIJI', 0),
    ('FI', 'FINLAND', 0),
    ('FR', 'FRANCE', 0),
    ('GF', 'FRENCH GUIANA', 0),
    ('PF', 'FRENCH POLYNESIA', 0),
    ('TF', 'FRENCH SOUTHERN TERRITORIES', 0),
    ('GA', 'GABON', 0),
    ('GM', 'GAMBIA', 0),
    ('GE', 'GEORGIA', 0),
    ('DE', 'GERMANY', 0),
    ('GH', 'GHANA', 0),
    ('GI', 'GIBRALTAR', 0),
    ('GR', 'GREECE', 0),
    ('GL', 'GREENLAND', 0),
    ('GD', 'GRENADA', 0),
    ('GP', 'GUADELOUPE', 0),
    ('GT', 'GUATEMALA', 0),
    ('GG', 'GUERNSEY', 0),
    ('GN', 'GUINEA', 0),
    ('GW', 'GUINEA-BISSAU', 0),
    ('GY', 'GUYANA', 0),
    ('HT', 'HAITI', 0),
    ('HM', 'HEARD ISLAND AND MCDONALD ISLANDS', 0),
    ('VA', 'HOLY SEE (VATICAN CITY STATE)', 0),
    ('HN', 'HONDURAS', 0),
    ('HK', 'HONG KONG', 0),
    ('HU', 'HUNGARY', 0),
    ('IS', 'ICELAND', 0),
    ('IN', 'INDIA', 0),
    ('ID', 'INDONESIA', 0),
    ('IR', 'IRAN, ISLAMIC REPUBLIC OF', 0),
    ('IQ', 'IRAQ', 0),
    ('IE', 'IRELAND', 0),
    ('IM', 'ISLE OF MAN', 0),
    ('IL', 'ISRAEL', 0),
    ('IT', 'ITALY', 0),
    ('JM', 'JAMAICA', 0),
    ('JP', 'JAPAN', 0),
    ('JE', 'JERSEY', 0),
    ('JO', 'JORDAN', 0),
    ('KZ', 'KAZAKHSTAN', 0),
    ('KE', 'KENYA', 0),
    ('KI', 'KIRIBATI', 0),
    ('KP', 'KOREA, DEMOCRATIC PEOPLE''S REPUBLIC OF', 0),
    ('KR', 'KOREA, REPUBLIC OF', 0),
    ('KW', 'KUWAIT', 0),
    ('KG', 'KYRGYZSTAN', 0),
    ('LA', 'LAO PEOPLE''S DEMOCRATIC REPUBLIC', 0),
    ('LV', 'LATVIA', 0),
    ('LB', 'LEBANON', 0),
    ('LS', 'LESOTHO', 0),
    ('LR', 'LIBERIA', 0),
    ('LY', 'LIBYA', 0),
    ('LI', 'LIECHTENSTEIN', 0),
    ('LT', 'LITHUANIA', 0),
    ('LU', 'LUXEMBOURG', 0),
    ('MO', 'MACAO', 0),
    ('MG', 'MADAGASCAR', 0),
    ('MW', 'MALAWI', 0),
    ('MY', 'MALAYSIA', 0),
    ('MV', 'MALDIVES', 0),
    ('ML', 'MALI', 0),
    ('MT', 'MALTA', 0),
    ('MH', 'MARSHALL ISLANDS', 0),
    ('MQ', 'MARTINIQUE', 0),
    ('MR', 'MAURITANIA', 0),
    ('MU', 'MAURITIUS', 0),
    ('YT', 'MAYOTTE', 0),
    ('MX', 'MEXICO', 0),
    ('FM', 'MICRONESIA, FEDERATED STATES OF', 0),
    ('MD', 'MOLDOVA, REPUBLIC OF', 0),
    ('MC', 'MONACO', 0),
    ('MN', 'MONGOLIA', 0),
    ('ME', 'MONTENEGRO', 0),
    ('MS', 'MONTSERRAT', 0),
    ('MA', 'MOROCCO', 0),
    ('MZ', 'MOZAMBIQUE', 0),
    ('MM', 'MYANMAR', 0),
    ('NA', 'NAMIBIA', 0),
    ('NR', 'NAURU', 0),
    ('NP', 'NEPAL', 0),
    ('NL', 'NETHERLANDS', 0),
    ('NC', 'NEW CALEDONIA', 0),
    ('NZ', 'NEW ZEALAND', 0),
    ('NI', 'NICARAGUA', 0),
    ('NE', 'NIGER', 0),
    ('NG', 'NIGERIA', 0),
    ('NU', 'NIUE', 0),
    ('NF', 'NORFOLK ISLAND', 0),
    ('MK', 'NORTH MACEDONIA', 0),
    ('NO', 'NORWAY', 0),
    ('OM', 'OMAN', 0),
    ('PK', 'PAKISTAN', 0),
    ('PW', 'PALAU', 0),
    ('PS', 'PALESTINE, STATE OF', 0),
    ('PA', 'PANAMA', 0),
    ('PG', 'PAPUA NEW GUINEA', 0),
    ('PY', 'PARAGUAY', 0),
    ('PE', 'PERU', 0),
    ('PH', 'PHILIPPINES', 0),
    ('PN', 'PITCAIRN', 0),
    ('PL', 'POLAND', 0),
    ('PT', 'PORTUGAL', 0),
    ('QA', 'QATAR', 0),
    ('RE', 'REUNION', 0),
    ('RO', 'ROMANIA', 0),
    ('RU', 'RUSSIAN FEDERATION', 0),
    ('RW', 'RWANDA', 0),
    ('BL', 'SAINT BARTHELEMY', 0),
    ('SH', 'SAINT HELENA, ASCENSION AND TRISTAN DA CUNHA', 0),
    ('KN', 'SAINT KITTS AND NEVIS', 0),
    ('LC', 'SAINT LUCIA', 0),
    ('MF', 'SAINT MARTIN (FRENCH PART)', 0),
    ('PM', 'SAINT PIERRE AND MIQUELON', 0),
    ('VC', 'SAINT VINCENT AND THE GRENADINES', 0),
    ('WS', 'SAMOA', 0),
    ('SM', 'SAN MARINO', 0),
    ('ST', 'SAO TOME AND PRINCIPE', 0),
    ('SA', 'SAUDI ARABIA', 0),
    ('SN', 'SENEGAL', 0),
    ('RS', 'SERBIA', 0),
    ('SC', 'SEYCHELLES', 0),
    ('SL', 'SIERRA LEONE', 0),
    ('SG', 'SINGAPORE', 0),
    ('SX', 'SINT MAARTEN (DUTCH PART)', 0),
    ('SK', 'SLOVAKIA', 0),
    ('SI', 'SLOVENIA', 0),
    ('SB', 'SOLOMON ISLANDS', 0),
    ('SO', 'SOMALIA', 0),
    ('ZA', 'SOUTH AFRICA', 0),
    ('GS', 'SOUTH GEORGIA AND THE SOUTH SANDWICH ISLANDS', 0),
    ('SS', 'SOUTH SUDAN', 0),
    ('ES', 'SPAIN', 0),
    ('LK', 'SRI LANKA', 0),
    ('SD', 'SUDAN', 0),
    ('SR', 'SURINAME', 0),
    ('SJ', 'SVALBARD AND JAN MAYEN', 0),
    ('SE', 'SWEDEN', 0),
    ('CH', 'SWITZERLAND', 0),
    ('SY', 'SYRIAN ARAB REPUBLIC', 0),
    ('TW', 'TAIWAN, PROVINCE OF CHINA', 0),
    ('TJ', 'TAJIKISTAN', 0),
    ('TZ', 'TANZANIA, UNITED REPUBLIC OF', 0),
    ('TH', 'THAILAND', 0),
    ('TL', 'TIMOR-LESTE', 0),
    ('TG', 'TOGO', 0),
    ('TK', 'TOKELAU', 0),
    ('TO', 'TONGA', 0),
    ('TT', 'TRINIDAD AND TOBAGO', 0),
    ('TN', 'TUNISIA', 0),
    ('TR', 'TURKIYE', 0),
    ('TM', 'TURKMENISTAN', 0),
    ('TC', 'TURKS AND CAICOS ISLANDS', 0),
    ('TV', 'TUVALU', 0),
    ('UG', 'UGANDA', 0),
    ('UA', 'UKRAINE', 0),
    ('AE', 'UNITED ARAB EMIRATES', 0),
    ('GB', 'UNITED KINGDOM', 0),
    ('US', 'UNITED STATES', 1),
    ('UY', 'URUGUAY', 0),
    ('UZ', 'UZBEKISTAN', 0),
    ('VU', 'VANUATU', 0),
    ('VE', 'VENEZUELA, BOLIVARIAN REPUBLIC OF', 0),
    ('VN', 'VIET NAM', 0),
    ('VG', 'VIRGIN ISLANDS, BRITISH', 0),
    ('WF', 'WALLIS AND FUTUNA', 0),
    ('EH', 'WESTERN SAHARA', 0),
    ('YE', 'YEMEN', 0),
    ('ZM', 'ZAMBIA', 0),
    ('ZW', 'ZIMBABWE', 0);

INSERT INTO lkupStateOrProvince (CountryCode, StateOrProvinceCode, Name, IrsStateCode) VALUES
    ('US', 'AK', 'Alaska', NULL),
    ('US', 'AL', 'Alabama', NULL),
    ('US', 'AR', 'Arkansas', NULL),
    ('US', 'AS', 'American Samoa', NULL),
    ('US', 'AZ', 'Arizona', NULL),
    ('US', 'CA', 'California', NULL),
    ('US', 'CO', 'Colorado', NULL),
    ('US', 'CT', 'Connecticut', NULL),
    ('US', 'DC', 'District of Columbia', NULL),
    ('US', 'DE', 'Delaware', NULL),
    ('US', 'FL', 'Florida', NULL),
    ('US', 'GA', 'Georgia', NULL),
    ('US', 'GU', 'Guam', NULL),
    ('US', 'HI', 'Hawaii', NULL),
    ('US', 'IA', 'Iowa', NULL),
    ('US', 'ID', 'Idaho', NULL),
    ('US', 'IL', 'Illinois', NULL),
    ('US', 'IN', 'Indiana', NULL),
    ('US', 'KS', 'Kansas', NULL),
    ('US', 'KY', 'Kentucky', NULL),
    ('US', 'LA', 'Louisiana', NULL),
    ('US', 'MA', 'Massachusetts', NULL),
    ('US', 'MD', 'Maryland', NULL),
    ('US', 'ME', 'Maine', NULL),
    ('US', 'MI', 'Michigan', NULL),
    ('US', 'MN', 'Minnesota', NULL),
    ('US', 'MO', 'Missouri', NULL),
    ('US', 'MP', 'Northern Mariana Islands', NULL),
    ('US', 'MS', 'Mississippi', NULL),
    ('US', 'MT', 'Montana', NULL),
    ('US', 'NC', 'North Carolina', NULL),
    ('US', 'ND', 'North Dakota', NULL),
    ('US', 'NE', 'Nebraska', NULL),
    ('US', 'NH', 'New Hampshire', NULL),
    ('US', 'NJ', 'New Jersey', NULL),
    ('US', 'NM', 'New Mexico', NULL),
    ('US', 'NV', 'Nevada', NULL),
    ('US', 'NY', 'New York', NULL),
    ('US', 'OH', 'Ohio', NULL),
    ('US', 'OK', 'Oklahoma', NULL),
    ('US', 'OR', 'Oregon', NULL),
    ('US', 'PA', 'Pennsylvania', NULL),
    ('US', 'PR', 'Puerto Rico', NULL),
    ('US', 'RI', 'Rhode Island', NULL),
    ('US', 'SC', 'South Carolina', NULL),
    ('US', 'SD', 'South Dakota', NULL),
    ('US', 'TN', 'Tennessee', NULL),
    ('US', 'TX', 'Texas', NULL),
    ('US', 'UT', 'Utah', NULL),
    ('US', 'VA', 'Virginia', NULL),
    ('US', 'VI', 'Virgin Islands, U.S.', NULL),
    ('US', 'VT', 'Vermont', NULL),
    ('US', 'WA', 'Washington', NULL),
    ('US', 'WI', 'Wisconsin', NULL),
    ('US', 'WV', 'West Virginia', NULL),
    ('US', 'WY', 'Wyoming', NULL),
    ('US', 'FM', 'Federated States of Micronesia', NULL),
    ('US', 'MH', 'Marshall Islands', NULL),
    ('US', 'PW', 'Palau', NULL),
    ('US', 'AA', 'Armed Forces Americas', NULL),
    ('US', 'AE', 'Armed Forces Europe', NULL),
    ('US', 'AP', 'Armed Forces Pacific', NULL),
    ('CA', 'AB', 'Alberta', NULL),
    ('CA', 'BC', 'British Columbia', NULL),
    ('CA', 'MB', 'Manitoba', NULL),
    ('CA', 'NB', 'New Brunswick', NULL),
    ('CA', 'NL', 'Newfoundland and Labrador', NULL),
    ('CA', 'NS', 'Nova Scotia', NULL),
    ('CA', 'NT', 'Northwest Territories', NULL),
    ('CA', 'NU', 'Nunavut', NULL),
    ('CA', 'ON', 'Ontario', NULL),
    ('CA', 'PE', 'Prince Edward Island', NULL),
    ('CA', 'QC', 'Quebec', NULL),
    ('CA', 'SK', 'Saskatchewan', NULL),
    ('CA', 'YT', 'Yukon', NULL);

INSERT INTO lkupEinValidPrefix (EinPrefix, Location) VALUES
    ('01', 'Brookhaven'),
    ('02', 'Brookhaven'),
    ('03', 'Brookhaven'),
    ('04', 'Brookhaven'),
    ('05', 'Brookhaven'),
    ('06', 'Brookhaven'),
    ('10', 'Andover'),
    ('11', 'Brookhaven'),
    ('12', 'Andover'),
    ('13', 'Brookhaven'),
    ('14', 'Brookhaven'),
    ('15', 'Fresno'),
    ('16', 'Brookhaven'),
    ('20', 'Internet'),
    ('21', 'Brookhaven'),
    ('22', 'Brookhaven'),
    ('23', 'Brookhaven'),
    ('24', 'Fresno'),
    ('25', 'Brookhaven'),
    ('26', 'Internet'),
    ('27', 'Internet'),
    ('30', 'Cincinnati'),
    ('31', 'Small Business Administration (SBA)'),
    ('32', 'Cincinnati'),
    ('33', 'Philadelphia'),
    ('34', 'Brookhaven'),
    ('35', 'Cincinnati'),
    ('36', 'Cincinnati'),
    ('37', 'Cincinnati'),
    ('38', 'Cincinnati'),
    ('39', 'Philadelphia'),
    ('40', 'Kansas City'),
    ('41', 'Philadelphia'),
    ('42', 'Philadelphia'),
    ('43', 'Philadelphia'),
    ('44', 'Kansas City'),
    ('45', 'Internet'),
    ('46', 'Internet'),
    ('46', 'Philadelphia'),
    ('47', 'Internet'),
    ('48', 'Philadelphia'),
    ('50', 'Austin'),
    ('51', 'Brookhaven'),
    ('52', 'Brookhaven'),
    ('53', 'Austin'),
    ('54', 'Brookhaven'),
    ('55', 'Brookhaven'),
    ('56', 'Brookhaven'),
    ('57', 'Brookhaven'),
    ('58', 'Brookhaven'),
    ('59', 'Brookhaven'),
    ('60', 'Atlanta'),
    ('61', 'Cincinnati'),
    ('62', 'Philadelphia'),
    ('63', 'Philadelphia'),
    ('64', 'Philadelphia'),
    ('65', 'Brookhaven'),
    ('66', 'Philadelphia'),
    ('67', 'Atlanta'),
    ('68', 'Philadelphia'),
    ('71', 'Philadelphia'),
    ('72', 'Philadelphia'),
    ('73', 'Philadelphia'),
    ('74', 'Philadelphia'),
    ('75', 'Philadelphia'),
    ('76', 'Philadelphia'),
    ('77', 'Philadelphia'),
    ('80', 'Ogden'),
    ('81', 'Internet'),
    ('82', 'Internet'),
    ('83', 'Internet'),
    ('84', 'Internet'),
    ('85', 'Philadelphia'),
    ('86', 'Philadelphia'),
    ('87', 'Philadelphia'),
    ('88', 'Philadelphia'),
    ('90', 'Ogden'),
    ('91', 'Philadelphia'),
    ('92', 'Philadelphia'),
    ('93', 'Philadelphia'),
    ('94', 'Memphis'),
    ('95', 'Memphis'),
    ('98', 'Philadelphia'),
    ('99', 'Philadelphia');

INSERT INTO lkupIrsForm (Id, IrsForm) VALUES
    (1, '1094-B'),
    (2, '1094-C'),
    (3, '1095-B'),
    (4, '1095-C'),
    (5, '1096'),
    (6, '1098'),
    (7, '1098-E'),
    (8, '1098-T'),
    (9, '1099-A'),
    (10, '1099-B'),
    (11, '1099-C'),
    (12, '1099-CAP'),
    (13, '1099-DIV'),
    (14, '1099-G'),
    (15, '1099-INT'),
    (16, '1099-LTC'),
    (17, '1099-MISC'),
    (18, '1099-OID'),
    (19, '1099-PATR'),
    (20, '1099-Q'),
    (21, '1099-R'),
    (22, '1099-S'),
    (23, '1099-SA'),
    (24, '3921'),
    (25, '3922'),
    (26, '5498'),
    (27, '5498-ESA'),
    (28, '5498-SA'),
    (29, 'W-2'),
    (30, 'W-2C'),
    (31, 'W-2G'),
    (32, 'W-3'),
    (33, 'W-3C');

INSERT INTO lkupTaxForm (Id, Name, NameMain, NameSub, ParentOrGroupFormId) VALUES
    (1, '1094-B', '1094', 'B', NULL),
    (2, '1094-C', '1094', 'C', NULL),
    (3, '1095-B', '1095', 'B', 1),
    (4, '1095-C', '1095', 'C', 2),
    (5, '1096', '1096', NULL, NULL),
    (6, '1098', '1098', NULL, 5),
    (7, '1098-E', '1098', 'E', 5),
    (8, '1098-T', '1098', 'T', 5),
    (9, '1099-A', '1099', 'A', 5),
    (10, '1099-B', '1099', 'B', 5),
    (11, '1099-C', '1099', 'C', 5),
    (12, '1099-CAP', '1099', 'CAP', 5),
    (13, '1099-DIV', '1099', 'DIV', 5),
    (14, '1099-G', '1099', 'G', 5),
    (15, '1099-INT', '1099', 'INT', 5),
    (16, '1099-LTC', '1099', 'LTC', 5),
    (17, '1099-MISC', '1099', 'MISC', 5),
    (18, '1099-OID', '1099', 'OID', 5),
    (19, '1099-PATR', '1099', 'PATR', 5),
    (20, '1099-Q', '1099', 'Q', 5),
    (21, '1099-R', '1099', 'R', 5),
    (22, '1099-S', '1099', 'S', 5),
    (23, '1099-SA', '1099', 'SA', 5),
    (24, '3921', '3921', NULL, 5),
    (25, '3922', '3922', NULL, 5),
    (26, '5498', '5498', NULL, 5),
    (27, '5498-ESA', '5498', 'ESA', 5),
    (28, '5498-SA', '5498', 'SA', 5),
    (29, 'W-2', 'W', '2', 32),
    (30, 'W-2C', 'W', '2C', 33),
    (31, 'W-2G', 'W', '2G', 5),
    (32, 'W-3', 'W', '3', NULL),
    (33, 'W-3C', 'W', '3C', NULL);

-- The Excel import templates: the recipient block ("Recipients List") that starts every template,
-- then the columns of each form. ExcelName is the template header, FormDBName the column it fills.
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('TaxId', 'Recipients List', 'RFIN', NULL),
    ('PersNameFirst', 'Recipients List', 'RName1', NULL),
    ('PersNameLast', 'Recipients List', 'RName2', NULL),
    ('EntityName2', 'Recipients List', 'RcompName', NULL),
    ('EMail', 'Recipients List', 'REmail', NULL),
    ('AddressStreetLine1', 'Recipients List', 'RAddress1', NULL),
    ('AddressStreetLine2', 'Recipients List', 'RAddress2', NULL),
    ('AddressCity', 'Recipients List', 'RCity', NULL),
    ('AddressStateOrProvince', 'Recipients List', 'RState', NULL),
    ('AddressPostalCode', 'Recipients List', 'RZip', NULL),
    ('AddressCountryCode', 'Recipients List', 'RCountry', NULL),
    ('Phone', 'Recipients List', 'RPhone', NULL),
    ('ControlId', 'Recipients List', 'RAccountNo', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1098', 'AccountNumber', NULL),
    ('AmtMortgageInterest', '1098', 'AmtMortgageInterest', NULL),
    ('AmtOutstanding', '1098', 'AmtOutstanding', NULL),
    ('OriginationDate', '1098', 'OriginationDate', NULL),
    ('AmtOverPaid', '1098', 'AmtOverPaid', NULL),
    ('AmtInsurance', '1098', 'AmtInsurance', NULL),
    ('AmtPointPaid', '1098', 'AmtPointPaid', NULL),
    ('IsSameAddress', '1098', 'IsSameAddress', NULL),
    ('PropertyAddress1', '1098', 'PropertyAddress1', NULL),
    ('PropertyAddress2', '1098', 'PropertyAddress2', NULL),
    ('PropertyAddress3', '1098', 'PropertyAddress3', NULL),
    ('PropertyDesc1', '1098', 'PropertyDesc1', NULL),
    ('PropertyDesc2', '1098', 'PropertyDesc2', NULL),
    ('PropertyDesc3', '1098', 'PropertyDesc3', NULL),
    ('PropertyDesc4', '1098', 'PropertyDesc4', NULL),
    ('NumberOfMortgage', '1098', 'NumberOfMortgage', NULL),
    ('Other1', '1098', 'Other1', NULL),
    ('Other2', '1098', 'Other2', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1098-E', 'AccountNumber', NULL),
    ('AmtLoanInterest', '1098-E', 'AmtLoanInterest', NULL),
    ('IsFeeIncluded', '1098-E', 'IsFeeIncluded', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1098-T', 'AccountNumber', NULL),
    ('IsSolicitedTIN', '1098-T', 'IsSolicitedTIN', NULL),
    ('ServiceProvider', '1098-T', 'ServiceProvider', NULL),
    ('AmtTuition', '1098-T', 'AmtTuition', NULL),
    ('AmtRelatedExpenses', '1098-T', 'AmtRelatedExpenses', NULL),
    ('IsReportMethod', '1098-T', 'IsReportMethod', NULL),
    ('AmtAdjustments', '1098-T', 'AmtAdjustments', NULL),
    ('AmtGrants', '1098-T', 'AmtGrants', NULL),
    ('AmtAdjustPriorYear', '1098-T', 'AmtAdjustPriorYear', NULL),
    ('IsAcademicPeriod', '1098-T', 'IsAcademicPeriod', NULL),
    ('IsHalfTime', '1098-T', 'IsHalfTime', NULL),
    ('IsGraduate', '1098-T', 'IsGraduate', NULL),
    ('AmtRefund', '1098-T', 'AmtRefund', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-A', 'AccountNumber', NULL),
    ('AcquisitionDate', '1099-A', 'AcquisitionDate', NULL),
    ('AmtBalance', '1099-A', 'AmtBalance', NULL),
    ('AmtFairMarket', '1099-A', 'AmtFairMarket', NULL),
    ('IsLiable', '1099-A', 'IsLiable', NULL),
    ('Description1', '1099-A', 'Description1', NULL),
    ('Description2', '1099-A', 'Description2', NULL),
    ('Description3', '1099-A', 'Description3', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-B', 'AccountNumber', NULL),
    ('CUSIP', '1099-B', 'CUSIP', NULL),
    ('IsFATCA', '1099-B', 'IsFATCA', NULL),
    ('IsSecondTaxIdNoted', '1099-B', 'IsSecondTaxIdNoted', NULL),
    ('FORM8949Code', '1099-B', 'FORM8949Code', NULL),
    ('FORM8949CodeDescription', '1099-B', 'FORM8949CodeDescription', NULL),
    ('PropertyDescription', '1099-B', 'PropertyDescription', NULL),
    ('DateAcquired', '1099-B', 'DateAcquired', NULL),
    ('DateSold', '1099-B', 'DateSold', NULL),
    ('AmtProceeds', '1099-B', 'AmtProceeds', NULL),
    ('AmtCost', '1099-B', 'AmtCost', NULL),
    ('AmtMarketDiscount', '1099-B', 'AmtMarketDiscount', NULL),
    ('AmtWashSales', '1099-B', 'AmtWashSales', NULL),
    ('IsShortTerm', '1099-B', 'IsShortTerm', NULL),
    ('IsLongTerm', '1099-B', 'IsLongTerm', NULL),
    ('IsOrdinary', '1099-B', 'IsOrdinary', NULL),
    ('IsIrsReported', '1099-B', 'IsIrsReported', NULL),
    ('AmtFederalTax', '1099-B', 'AmtFederalTax', NULL),
    ('IsNoncovered', '1099-B', 'IsNoncovered', NULL),
    ('IsGrossProceeds', '1099-B', 'IsGrossProceeds', NULL),
    ('IsNetProceeds', '1099-B', 'IsNetProceeds', NULL),
    ('IsLossNotAllowed', '1099-B', 'IsLossNotAllowed', NULL),
    ('AmtCurrentClosedContract', '1099-B', 'AmtCurrentClosedContract', NULL),
    ('AmtPriorOpenContract', '1099-B', 'AmtPriorOpenContract', NULL),
    ('AmtCurrentOpenContract', '1099-B', 'AmtCurrentOpenContract', NULL),
    ('AmtAggregateProfit', '1099-B', 'AmtAggregateProfit', NULL),
    ('IsCollectibles', '1099-B', 'IsCollectibles', NULL),
    ('AmtBartering', '1099-B', 'AmtBartering', NULL),
    ('State1', '1099-B', 'State1', NULL),
    ('State2', '1099-B', 'State2', NULL),
    ('StateIdNo1', '1099-B', 'StateIdNo1', NULL),
    ('StateIdNo2', '1099-B', 'StateIdNo2', NULL),
    ('StateTaxWithheld1', '1099-B', 'StateTaxWithheld1', NULL),
    ('StateTaxWithheld2', '1099-B', 'StateTaxWithheld2', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-C', 'AccountNumber', NULL),
    ('EventDate', '1099-C', 'EventDate', NULL),
    ('AmtDebt', '1099-C', 'AmtDebt', NULL),
    ('AmtInterest', '1099-C', 'AmtInterest', NULL),
    ('Description1', '1099-C', 'Description1', NULL),
    ('Description2', '1099-C', 'Description2', NULL),
    ('IsLiable', '1099-C', 'IsLiable', NULL),
    ('EventCode', '1099-C', 'EventCode', NULL),
    ('AmtFairMarket', '1099-C', 'AmtFairMarket', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-CAP', 'AccountNumber', NULL),
    ('DateOfSale', '1099-CAP', 'DateOfSale', NULL),
    ('AmtAggregate', '1099-CAP', 'AmtAggregate', NULL),
    ('NumberOfShares', '1099-CAP', 'NumberOfShares', NULL),
    ('StockClass', '1099-CAP', 'StockClass', NULL),
    ('Description1', '1099-CAP', 'Description1', NULL),
    ('Description2', '1099-CAP', 'Description2', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-DIV', 'AccountNumber', NULL),
    ('IsFATCA', '1099-DIV', 'IsFATCA', NULL),
    ('IsSecondTaxIdNoted', '1099-DIV', 'IsSecondTaxIdNoted', NULL),
    ('AmtTotalDividends', '1099-DIV', 'AmtTotalDividends', NULL),
    ('AmtQualifiedDividends', '1099-DIV', 'AmtQualifiedDividends', NULL),
    ('AmtTotalCapital', '1099-DIV', 'AmtTotalCapital', NULL),
    ('AmtSec1250Gain', '1099-DIV', 'AmtSec1250Gain', NULL),
    ('AmtSec1202Gain', '1099-DIV', 'AmtSec1202Gain', NULL),
    ('AmtCollectibles', '1099-DIV', 'AmtCollectibles', NULL),
    ('AmtNonDividend', '1099-DIV', 'AmtNonDividend', NULL),
    ('AmtFederalTax', '1099-DIV', 'AmtFederalTax', NULL),
    ('AmtSection199A', '1099-DIV', 'AmtSection199A', NULL),
    ('AmtExpenses', '1099-DIV', 'AmtExpenses', NULL),
    ('AmtForeignTax', '1099-DIV', 'AmtForeignTax', NULL),
    ('CountryPossession', '1099-DIV', 'CountryPossession', NULL),
    ('AmtCashLiquidation', '1099-DIV', 'AmtCashLiquidation', NULL),
    ('AmtNonCashLiquidation', '1099-DIV', 'AmtNonCashLiquidation', NULL),
    ('AmtExemptInterest', '1099-DIV', 'AmtExemptInterest', NULL),
    ('AmtBondInterest', '1099-DIV', 'AmtBondInterest', NULL),
    ('State1', '1099-DIV', 'State1', NULL),
    ('State2', '1099-DIV', 'State2', NULL),
    ('StateIDNo1', '1099-DIV', 'StateIDNo1', NULL),
    ('StateIDNo2', '1099-DIV', 'StateIDNo2', NULL),
    ('StateTaxWithheld1', '1099-DIV', 'StateTaxWithheld1', NULL),
    ('StateTaxWithheld2', '1099-DIV', 'StateTaxWithheld2', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-G', 'AccountNumber', NULL),
    ('AmtUnemployment', '1099-G', 'AmtUnemployment', NULL),
    ('AmtStateRefunds', '1099-G', 'AmtStateRefunds', NULL),
    ('Box2TaxYear', '1099-G', 'Box2TaxYear', NULL),
    ('AmtFederalTax', '1099-G', 'AmtFederalTax', NULL),
    ('AmtRTAA', '1099-G', 'AmtRTAA', NULL),
    ('AmtGrants', '1099-G', 'AmtGrants', NULL),
    ('AmtAgriculture', '1099-G', 'AmtAgriculture', NULL),
    ('IsTradeIncome', '1099-G', 'IsTradeIncome', NULL),
    ('AmtMarketGain', '1099-G', 'AmtMarketGain', NULL),
    ('State1', '1099-G', 'State1', NULL),
    ('State2', '1099-G', 'State2', NULL),
    ('StateIDNo1', '1099-G', 'StateIDNo1', NULL),
    ('StateIDNo2', '1099-G', 'StateIDNo2', NULL),
    ('StateTaxWithheld1', '1099-G', 'StateTaxWithheld1', NULL),
    ('StateTaxWithheld2', '1099-G', 'StateTaxWithheld2', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-INT', 'AccountNumber', NULL),
    ('IsFATCA', '1099-INT', 'IsFATCA', NULL),
    ('IsSecondTaxIdNoted', '1099-INT', 'IsSecondTaxIdNoted', NULL),
    ('PayerRTN', '1099-INT', 'PayerRTN', NULL),
    ('InterestIncome', '1099-INT', 'InterestIncome', NULL),
    ('EarlyWithdrawal', '1099-INT', 'EarlyWithdrawal', NULL),
    ('USSavingsAndTreas', '1099-INT', 'USSavingsAndTreas', NULL),
    ('FederalIncome', '1099-INT', 'FederalIncome', NULL),
    ('Investment', '1099-INT', 'Investment', NULL),
    ('ForeignTax', '1099-INT', 'ForeignTax', NULL),
    ('ForeignOrUSpossession', '1099-INT', 'ForeignOrUSpossession', NULL),
    ('TaxExempt', '1099-INT', 'TaxExempt', NULL),
    ('SpecifiedPrivate', '1099-INT', 'SpecifiedPrivate', NULL),
    ('MarketDiscount', '1099-INT', 'MarketDiscount', NULL),
    ('BondPremium', '1099-INT', 'BondPremium', NULL),
    ('BondPremiumOnTreasury', '1099-INT', 'BondPremiumOnTreasury', NULL),
    ('BondPremiumOnTaxExempt', '1099-INT', 'BondPremiumOnTaxExempt', NULL),
    ('TaxExemptAndCUSIPNo', '1099-INT', 'TaxExemptAndCUSIPNo', NULL),
    ('State1', '1099-INT', 'State1', NULL),
    ('State2', '1099-INT', 'State2', NULL),
    ('StateIDNo1', '1099-INT', 'StateIDNo1', NULL),
    ('StateIDNo2', '1099-INT', 'StateIDNo2', NULL),
    ('StateTaxWithheld1', '1099-INT', 'StateTaxWithheld1', NULL),
    ('StateTaxWithheld2', '1099-INT', 'StateTaxWithheld2', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-LTC', 'AccountNumber', NULL),
    ('IsQualifiedContract', '1099-LTC', 'IsQualifiedContract', NULL),
    ('AmtGrossBenefits', '1099-LTC', 'AmtGrossBenefits', NULL),
    ('AmtDeathBenefits', '1099-LTC', 'AmtDeathBenefits', NULL),
    ('IsPerDiem', '1099-LTC', 'IsPerDiem', NULL),
    ('IsReimbursed', '1099-LTC', 'IsReimbursed', NULL),
    ('InsuredTaxId', '1099-LTC', 'InsuredTaxId', NULL),
    ('InsuredName1', '1099-LTC', 'InsuredName1', NULL),
    ('InsuredName2', '1099-LTC', 'InsuredName2', NULL),
    ('InsuredAddress1', '1099-LTC', 'InsuredAddress1', NULL),
    ('InsuredCity', '1099-LTC', 'InsuredCity', NULL),
    ('InsuredState', '1099-LTC', 'InsuredState', NULL),
    ('InsuredZip', '1099-LTC', 'InsuredZip', NULL),
    ('IsChronically', '1099-LTC', 'IsChronically', NULL),
    ('IsTerminally', '1099-LTC', 'IsTerminally', NULL),
    ('DateCertified', '1099-LTC', 'DateCertified', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-MISC', 'AccountNumber', NULL),
    ('IsFATCA', '1099-MISC', 'IsFATCA', NULL),
    ('IsSecondTaxIdNoted', '1099-MISC', 'IsSecondTaxIdNoted', NULL),
    ('AmtRent', '1099-MISC', 'AmtRent', NULL),
    ('AmtRoyalties', '1099-MISC', 'AmtRoyalties', NULL),
    ('AmtOtherIncome', '1099-MISC', 'AmtOtherIncome', NULL),
    ('AmtFederalIncomeTaxWithheld', '1099-MISC', 'AmtFederalIncomeTaxWithheld', NULL),
    ('AmtFishingBoatProceeds', '1099-MISC', 'AmtFishingBoatProceeds', NULL),
    ('AmtMedicalPayments', '1099-MISC', 'AmtMedicalPayments', NULL),
    ('AmtNonEeCompensation', '1099-MISC', 'AmtNonEeCompensation', NULL),
    ('AmtSubstitutePayInLieuDivOrInt', '1099-MISC', 'AmtSubstitutePayInLieuDivOrInt', NULL),
    ('IsSoldResaleProducts5000Plus', '1099-MISC', 'IsSoldResaleProducts5000Plus', NULL),
    ('AmtCropInsuranceProceeds', '1099-MISC', 'AmtCropInsuranceProceeds', NULL),
    ('AmtExcessGoldParachutePmt', '1099-MISC', 'AmtExcessGoldParachutePmt', NULL),
    ('AmtGrossProceedsPaidAttorney', '1099-MISC', 'AmtGrossProceedsPaidAttorney', NULL),
    ('AmtSection409ADeferrals', '1099-MISC', 'AmtSection409ADeferrals', NULL),
    ('AmtSection409AIncome', '1099-MISC', 'AmtSection409AIncome', NULL),
    ('AmtTaxWithheldState01', '1099-MISC', 'AmtTaxWithheldState01', NULL),
    ('AmtTaxWithheldState02', '1099-MISC', 'AmtTaxWithheldState02', NULL),
    ('StateCode01', '1099-MISC', 'StateCode01', NULL),
    ('StateCode02', '1099-MISC', 'StateCode02', NULL),
    ('PayerStateCode01', '1099-MISC', 'PayerStateCode01', NULL),
    ('PayerStateCode02', '1099-MISC', 'PayerStateCode02', NULL),
    ('AmtIncomeState01', '1099-MISC', 'AmtIncomeState01', NULL),
    ('AmtIncomeState02', '1099-MISC', 'AmtIncomeState02', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-OID', 'AccountNumber', NULL),
    ('IsFATCA', '1099-OID', 'IsFATCA', NULL),
    ('IsSecondTaxIdNoticed', '1099-OID', 'IsSecondTaxIdNoticed', NULL),
    ('AmtOriginalIssue', '1099-OID', 'AmtOriginalIssue', NULL),
    ('AmtPeriodicInterest', '1099-OID', 'AmtPeriodicInterest', NULL),
    ('AmtPenalty', '1099-OID', 'AmtPenalty', NULL),
    ('AmtFederalTax', '1099-OID', 'AmtFederalTax', NULL),
    ('AmtMaketDiscount', '1099-OID', 'AmtMaketDiscount', NULL),
    ('AmtAcquisition', '1099-OID', 'AmtAcquisition', NULL),
    ('Description1', '1099-OID', 'Description1', NULL),
    ('Description2', '1099-OID', 'Description2', NULL),
    ('AmtUsTreasury', '1099-OID', 'AmtUsTreasury', NULL),
    ('AmtExpenses', '1099-OID', 'AmtExpenses', NULL),
    ('AmtBondPremium', '1099-OID', 'AmtBondPremium', NULL),
    ('AmtExemptOID', '1099-OID', 'AmtExemptOID', NULL),
    ('State1', '1099-OID', 'State1', NULL),
    ('State2', '1099-OID', 'State2', NULL),
    ('StateIDNo1', '1099-OID', 'StateIDNo1', NULL),
    ('StateIDNo2', '1099-OID', 'StateIDNo2', NULL),
    ('StateTaxWithheld1', '1099-OID', 'StateTaxWithheld1', NULL),
    ('StateTaxWithheld2', '1099-OID', 'StateTaxWithheld2', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-PATR', 'AccountNumber', NULL),
    ('IsSecondTaxIdNoticed', '1099-PATR', 'IsSecondTaxIdNoticed', NULL),
    ('AmtPatronage', '1099-PATR', 'AmtPatronage', NULL),
    ('AmtNonPatronage', '1099-PATR', 'AmtNonPatronage', NULL),
    ('AmtPerUnit', '1099-PATR', 'AmtPerUnit', NULL),
    ('AmtFederalTax', '1099-PATR', 'AmtFederalTax', NULL),
    ('AmtRedemption', '1099-PATR', 'AmtRedemption', NULL),
    ('AmtDomestic', '1099-PATR', 'AmtDomestic', NULL),
    ('AmtInvestment', '1099-PATR', 'AmtInvestment', NULL),
    ('AmtWorkCredit', '1099-PATR', 'AmtWorkCredit', NULL),
    ('AmtAdjustment', '1099-PATR', 'AmtAdjustment', NULL),
    ('AmtOtherCredits', '1099-PATR', 'AmtOtherCredits', NULL),
    ('OtherCredits', '1099-PATR', 'OtherCredits', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-Q', 'AccountNumber', NULL),
    ('AmtGrossDistribution', '1099-Q', 'AmtGrossDistribution', NULL),
    ('AmtEarnings', '1099-Q', 'AmtEarnings', NULL),
    ('AmtBasis', '1099-Q', 'AmtBasis', NULL),
    ('IsTrustee', '1099-Q', 'IsTrustee', NULL),
    ('IsPrivate', '1099-Q', 'IsPrivate', NULL),
    ('IsState', '1099-Q', 'IsState', NULL),
    ('IsCoverdell', '1099-Q', 'IsCoverdell', NULL),
    ('IsBeneficiary', '1099-Q', 'IsBeneficiary', NULL),
    ('AmtFairMarket', '1099-Q', 'AmtFairMarket', NULL),
    ('DistributionCode', '1099-Q', 'DistributionCode', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-R', 'AccountNumber', NULL),
    ('IsFATCA', '1099-R', 'IsFATCA', NULL),
    ('PaymentDate', '1099-R', 'PaymentDate', NULL),
    ('AmtGrossDistribution', '1099-R', 'AmtGrossDistribution', NULL),
    ('AmtTaxable', '1099-R', 'AmtTaxable', NULL),
    ('IsNotDetermined', '1099-R', 'IsNotDetermined', NULL),
    ('IsTotalDistribution', '1099-R', 'IsTotalDistribution', NULL),
    ('AmtCapitalGain', '1099-R', 'AmtCapitalGain', NULL),
    ('AmtFederalTax', '1099-R', 'AmtFederalTax', NULL),
    ('AmtInsurance', '1099-R', 'AmtInsurance', NULL),
    ('AmtSecurities', '1099-R', 'AmtSecurities', NULL),
    ('DistributionCode', '1099-R', 'DistributionCode', NULL),
    ('IsIRASEPSIMPLE', '1099-R', 'IsIRASEPSIMPLE', NULL),
    ('AmtOther', '1099-R', 'AmtOther', NULL),
    ('PercentOther', '1099-R', 'PercentOther', NULL),
    ('YourPercentage', '1099-R', 'YourPercentage', NULL),
    ('AmtTotalContribution', '1099-R', 'AmtTotalContribution', NULL),
    ('AmtToIRR', '1099-R', 'AmtToIRR', NULL),
    ('FirstYearOfRoth', '1099-R', 'FirstYearOfRoth', NULL),
    ('StateTaxWithheld1', '1099-R', 'StateTaxWithheld1', NULL),
    ('StateTaxWithheld2', '1099-R', 'StateTaxWithheld2', NULL),
    ('State1', '1099-R', 'State1', NULL),
    ('State2', '1099-R', 'State2', NULL),
    ('StateIdNo1', '1099-R', 'StateIdNo1', NULL),
    ('StateIdNo2', '1099-R', 'StateIdNo2', NULL),
    ('StateDistribution1', '1099-R', 'StateDistribution1', NULL),
    ('StateDistribution2', '1099-R', 'StateDistribution2', NULL),
    ('LocalTaxWithheld1', '1099-R', 'LocalTaxWithheld1', NULL),
    ('LocalTaxWithheld2', '1099-R', 'LocalTaxWithheld2', NULL),
    ('Local1', '1099-R', 'Local1', NULL),
    ('Local2', '1099-R', 'Local2', NULL),
    ('LocalDistribution1', '1099-R', 'LocalDistribution1', NULL),
    ('LocalDistribution2', '1099-R', 'LocalDistribution2', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-S', 'AccountNumber', NULL),
    ('ClosingDate', '1099-S', 'ClosingDate', NULL),
    ('AmtGrossProceeds', '1099-S', 'AmtGrossProceeds', NULL),
    ('Description1', '1099-S', 'Description1', NULL),
    ('Description2', '1099-S', 'Description2', NULL),
    ('Description3', '1099-S', 'Description3', NULL),
    ('IsServices', '1099-S', 'IsServices', NULL),
    ('IsForeigner', '1099-S', 'IsForeigner', NULL),
    ('AmtRealEstateTax', '1099-S', 'AmtRealEstateTax', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '1099-SA', 'AccountNumber', NULL),
    ('AmtGrossDistribution', '1099-SA', 'AmtGrossDistribution', NULL),
    ('AmtEarnings', '1099-SA', 'AmtEarnings', NULL),
    ('DistributionCode', '1099-SA', 'DistributionCode', NULL),
    ('AmtFairMarket', '1099-SA', 'AmtFairMarket', NULL),
    ('IsHSA', '1099-SA', 'IsHSA', NULL),
    ('IsArcherMSA', '1099-SA', 'IsArcherMSA', NULL),
    ('IsMaMSA', '1099-SA', 'IsMaMSA', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '3921', 'AccountNumber', NULL),
    ('DateGranted', '3921', 'DateGranted', NULL),
    ('DateExercised', '3921', 'DateExercised', NULL),
    ('AmtExercisePrice', '3921', 'AmtExercisePrice', NULL),
    ('AmtFairMarket', '3921', 'AmtFairMarket', NULL),
    ('NumberOfShares', '3921', 'NumberOfShares', NULL),
    ('PropertyDesc1', '3921', 'PropertyDesc1', NULL),
    ('PropertyDesc2', '3921', 'PropertyDesc2', NULL),
    ('PropertyDesc3', '3921', 'PropertyDesc3', NULL),
    ('PropertyDesc4', '3921', 'PropertyDesc4', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '3922', 'AccountNumber', NULL),
    ('DateGranted', '3922', 'DateGranted', NULL),
    ('DateExercised', '3922', 'DateExercised', NULL),
    ('AmtFMVGrant', '3922', 'AmtFMVGrant', NULL),
    ('AmtFMVExercise', '3922', 'AmtFMVExercise', NULL),
    ('AmtExercisePrice', '3922', 'AmtExercisePrice', NULL),
    ('NumberOfShares', '3922', 'NumberOfShares', NULL),
    ('DateTransferred', '3922', 'DateTransferred', NULL),
    ('AmtDeterminedOption', '3922', 'AmtDeterminedOption', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '5498', 'AccountNumber', NULL),
    ('AmtIraContributions', '5498', 'AmtIraContributions', NULL),
    ('AmtRollover', '5498', 'AmtRollover', NULL),
    ('AmtRothIraConversion', '5498', 'AmtRothIraConversion', NULL),
    ('AmtRecharacterized', '5498', 'AmtRecharacterized', NULL),
    ('AmtFairMarket', '5498', 'AmtFairMarket', NULL),
    ('AmtLifeInsurance', '5498', 'AmtLifeInsurance', NULL),
    ('IsIRA', '5498', 'IsIRA', NULL),
    ('IsSEP', '5498', 'IsSEP', NULL),
    ('IsSIMPLE', '5498', 'IsSIMPLE', NULL),
    ('IsRothIRA', '5498', 'IsRothIRA', NULL),
    ('AmtSEP', '5498', 'AmtSEP', NULL),
    ('AmtSIMPLE', '5498', 'AmtSIMPLE', NULL),
    ('AmtRothIRA', '5498', 'AmtRothIRA', NULL),
    ('IsRMD', '5498', 'IsRMD', NULL),
    ('DateRMD', '5498', 'DateRMD', NULL),
    ('AmtRMD', '5498', 'AmtRMD', NULL),
    ('AmtPostponed', '5498', 'AmtPostponed', NULL),
    ('YearPostponed', '5498', 'YearPostponed', NULL),
    ('CodePostponed', '5498', 'CodePostponed', NULL),
    ('AmtRepayments', '5498', 'AmtRepayments', NULL),
    ('CodeRepayments', '5498', 'CodeRepayments', NULL),
    ('AmtAssetFairMarket', '5498', 'AmtAssetFairMarket', NULL),
    ('CodeAsset', '5498', 'CodeAsset', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '5498-ESA', 'AccountNumber', NULL),
    ('AmtESA', '5498-ESA', 'AmtESA', NULL),
    ('AmtRollover', '5498-ESA', 'AmtRollover', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AccountNumber', '5498-SA', 'AccountNumber', NULL),
    ('AmtTotalContributions', '5498-SA', 'AmtTotalContributions', NULL),
    ('AmtContributionCurrentYear', '5498-SA', 'AmtContributionCurrentYear', NULL),
    ('AmtContributionNextYear', '5498-SA', 'AmtContributionNextYear', NULL),
    ('AmtRollover', '5498-SA', 'AmtRollover', NULL),
    ('AmtFairMarket', '5498-SA', 'AmtFairMarket', NULL),
    ('IsHSA', '5498-SA', 'IsHSA', NULL),
    ('IsArcherMSA', '5498-SA', 'IsArcherMSA', NULL),
    ('IsMaMSA', '5498-SA', 'IsMaMSA', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('AmtReportWinnings', 'W-2G', 'AmtReportWinnings', NULL),
    ('DateWon', 'W-2G', 'DateWon', NULL),
    ('WagerType', 'W-2G', 'WagerType', NULL),
    ('AmtFederalTax', 'W-2G', 'AmtFederalTax', NULL),
    ('TransactionName', 'W-2G', 'TransactionName', NULL),
    ('RaceName', 'W-2G', 'RaceName', NULL),
    ('AmtWagerWinnings', 'W-2G', 'AmtWagerWinnings', NULL),
    ('CashierNumber', 'W-2G', 'CashierNumber', NULL),
    ('WindowNumber', 'W-2G', 'WindowNumber', NULL),
    ('FirstId', 'W-2G', 'FirstId', NULL),
    ('SecondId', 'W-2G', 'SecondId', NULL),
    ('StateName', 'W-2G', 'StateName', NULL),
    ('StateId', 'W-2G', 'StateId', NULL),
    ('StateWinnings', 'W-2G', 'StateWinnings', NULL),
    ('StateTaxWithheld', 'W-2G', 'StateTaxWithheld', NULL),
    ('LocalWinnings', 'W-2G', 'LocalWinnings', NULL),
    ('LocalTaxWithheld', 'W-2G', 'LocalTaxWithheld', NULL),
    ('LocalName', 'W-2G', 'LocalName', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('RecipientDob', '1095-B', 'RecipientDob', NULL),
    ('OriginCoverage', '1095-B', 'OriginCoverage', NULL),
    ('EmployerName', '1095-B', 'EmployerName', NULL),
    ('EmployerEin', '1095-B', 'EmployerEin', NULL),
    ('EmployerStreet', '1095-B', 'EmployerStreet', NULL),
    ('EmployerCity', '1095-B', 'EmployerCity', NULL),
    ('EmployerState', '1095-B', 'EmployerState', NULL),
    ('EmployerPostal', '1095-B', 'EmployerPostal', NULL),
    ('ProviderName', '1095-B', 'ProviderName', NULL),
    ('ProviderEin', '1095-B', 'ProviderEin', NULL),
    ('ProviderPhone', '1095-B', 'ProviderPhone', NULL),
    ('ProviderStreet', '1095-B', 'ProviderStreet', NULL),
    ('ProviderCity', '1095-B', 'ProviderCity', NULL),
    ('ProviderState', '1095-B', 'ProviderState', NULL),
    ('ProviderPostal', '1095-B', 'ProviderPostal', NULL),
    ('L23_FirstName', '1095-B', 'L23_FirstName', NULL),
    ('L23_MI', '1095-B', 'L23_MI', NULL),
    ('L23_LastName', '1095-B', 'L23_LastName', NULL),
    ('L23_Suffix', '1095-B', 'L23_Suffix', NULL),
    ('L23_TIN', '1095-B', 'L23_TIN', NULL),
    ('L23_Dob', '1095-B', 'L23_Dob', NULL),
    ('Is23AllMonths', '1095-B', 'Is23AllMonths', NULL),
    ('Is23Jan', '1095-B', 'Is23Jan', NULL),
    ('Is23Feb', '1095-B', 'Is23Feb', NULL),
    ('Is23Mar', '1095-B', 'Is23Mar', NULL),
    ('Is23April', '1095-B', 'Is23April', NULL),
    ('Is23May', '1095-B', 'Is23May', NULL),
    ('Is23June', '1095-B', 'Is23June', NULL),
    ('Is23July', '1095-B', 'Is23July', NULL),
    ('Is23Aug', '1095-B', 'Is23Aug', NULL),
    ('Is23Sep', '1095-B', 'Is23Sep', NULL),
    ('Is23Oct', '1095-B', 'Is23Oct', NULL),
    ('Is23Nov', '1095-B', 'Is23Nov', NULL),
    ('Is23Dec', '1095-B', 'Is23Dec', NULL),
    ('L24_FirstName', '1095-B', 'L24_FirstName', NULL),
    ('L24_MI', '1095-B', 'L24_MI', NULL),
    ('L24_LastName', '1095-B', 'L24_LastName', NULL),
    ('L24_Suffix', '1095-B', 'L24_Suffix', NULL),
    ('L24_TIN', '1095-B', 'L24_TIN', NULL),
    ('L24_Dob', '1095-B', 'L24_Dob', NULL),
    ('Is24AllMonths', '1095-B', 'Is24AllMonths', NULL),
    ('Is24Jan', '1095-B', 'Is24Jan', NULL),
    ('Is24Feb', '1095-B', 'Is24Feb', NULL),
    ('Is24Mar', '1095-B', 'Is24Mar', NULL),
    ('Is24April', '1095-B', 'Is24April', NULL),
    ('Is24May', '1095-B', 'Is24May', NULL),
    ('Is24June', '1095-B', 'Is24June', NULL),
    ('Is24July', '1095-B', 'Is24July', NULL),
    ('Is24Aug', '1095-B', 'Is24Aug', NULL),
    ('Is24Sep', '1095-B', 'Is24Sep', NULL),
    ('Is24Oct', '1095-B', 'Is24Oct', NULL),
    ('Is24Nov', '1095-B', 'Is24Nov', NULL),
    ('Is24Dec', '1095-B', 'Is24Dec', NULL),
    ('L25_FirstName', '1095-B', 'L25_FirstName', NULL),
    ('L25_MI', '1095-B', 'L25_MI', NULL),
    ('L25_LastName', '1095-B', 'L25_LastName', NULL),
    ('L25_Suffix', '1095-B', 'L25_Suffix', NULL),
    ('L25_TIN', '1095-B', 'L25_TIN', NULL),
    ('L25_Dob', '1095-B', 'L25_Dob', NULL),
    ('Is25AllMonths', '1095-B', 'Is25AllMonths', NULL),
    ('Is25Jan', '1095-B', 'Is25Jan', NULL),
    ('Is25Feb', '1095-B', 'Is25Feb', NULL),
    ('Is25Mar', '1095-B', 'Is25Mar', NULL),
    ('Is25April', '1095-B', 'Is25April', NULL),
    ('Is25May', '1095-B', 'Is25May', NULL),
    ('Is25June', '1095-B', 'Is25June', NULL),
    ('Is25July', '1095-B', 'Is25July', NULL),
    ('Is25Aug', '1095-B', 'Is25Aug', NULL),
    ('Is25Sep', '1095-B', 'Is25Sep', NULL),
    ('Is25Oct', '1095-B', 'Is25Oct', NULL),
    ('Is25Nov', '1095-B', 'Is25Nov', NULL),
    ('Is25Dec', '1095-B', 'Is25Dec', NULL),
    ('L26_FirstName', '1095-B', 'L26_FirstName', NULL),
    ('L26_MI', '1095-B', 'L26_MI', NULL),
    ('L26_LastName', '1095-B', 'L26_LastName', NULL),
    ('L26_Suffix', '1095-B', 'L26_Suffix', NULL),
    ('L26_TIN', '1095-B', 'L26_TIN', NULL),
    ('L26_Dob', '1095-B', 'L26_Dob', NULL),
    ('Is26AllMonths', '1095-B', 'Is26AllMonths', NULL),
    ('Is26Jan', '1095-B', 'Is26Jan', NULL),
    ('Is26Feb', '1095-B', 'Is26Feb', NULL),
    ('Is26Mar', '1095-B', 'Is26Mar', NULL),
    ('Is26April', '1095-B', 'Is26April', NULL),
    ('Is26May', '1095-B', 'Is26May', NULL),
    ('Is26June', '1095-B', 'Is26June', NULL),
    ('Is26July', '1095-B', 'Is26July', NULL),
    ('Is26Aug', '1095-B', 'Is26Aug', NULL),
    ('Is26Sep', '1095-B', 'Is26Sep', NULL),
    ('Is26Oct', '1095-B', 'Is26Oct', NULL),
    ('Is26Nov', '1095-B', 'Is26Nov', NULL),
    ('Is26Dec', '1095-B', 'Is26Dec', NULL),
    ('L27_FirstName', '1095-B', 'L27_FirstName', NULL),
    ('L27_MI', '1095-B', 'L27_MI', NULL),
    ('L27_LastName', '1095-B', 'L27_LastName', NULL),
    ('L27_Suffix', '1095-B', 'L27_Suffix', NULL),
    ('L27_TIN', '1095-B', 'L27_TIN', NULL),
    ('L27_Dob', '1095-B', 'L27_Dob', NULL),
    ('Is27AllMonths', '1095-B', 'Is27AllMonths', NULL),
    ('Is27Jan', '1095-B', 'Is27Jan', NULL),
    ('Is27Feb', '1095-B', 'Is27Feb', NULL),
    ('Is27Mar', '1095-B', 'Is27Mar', NULL),
    ('Is27April', '1095-B', 'Is27April', NULL),
    ('Is27May', '1095-B', 'Is27May', NULL),
    ('Is27June', '1095-B', 'Is27June', NULL),
    ('Is27July', '1095-B', 'Is27July', NULL),
    ('Is27Aug', '1095-B', 'Is27Aug', NULL),
    ('Is27Sep', '1095-B', 'Is27Sep', NULL),
    ('Is27Oct', '1095-B', 'Is27Oct', NULL),
    ('Is27Nov', '1095-B', 'Is27Nov', NULL),
    ('Is27Dec', '1095-B', 'Is27Dec', NULL),
    ('L28_FirstName', '1095-B', 'L28_FirstName', NULL),
    ('L28_MI', '1095-B', 'L28_MI', NULL),
    ('L28_LastName', '1095-B', 'L28_LastName', NULL),
    ('L28_Suffix', '1095-B', 'L28_Suffix', NULL),
    ('L28_TIN', '1095-B', 'L28_TIN', NULL),
    ('L28_Dob', '1095-B', 'L28_Dob', NULL),
    ('Is28AllMonths', '1095-B', 'Is28AllMonths', NULL),
    ('Is28Jan', '1095-B', 'Is28Jan', NULL),
    ('Is28Feb', '1095-B', 'Is28Feb', NULL),
    ('Is28Mar', '1095-B', 'Is28Mar', NULL),
    ('Is28April', '1095-B', 'Is28April', NULL),
    ('Is28May', '1095-B', 'Is28May', NULL),
    ('Is28June', '1095-B', 'Is28June', NULL),
    ('Is28July', '1095-B', 'Is28July', NULL),
    ('Is28Aug', '1095-B', 'Is28Aug', NULL),
    ('Is28Sep', '1095-B', 'Is28Sep', NULL),
    ('Is28Oct', '1095-B', 'Is28Oct', NULL),
    ('Is28Nov', '1095-B', 'Is28Nov', NULL),
    ('Is28Dec', '1095-B', 'Is28Dec', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('StartMonth', '1095-C', 'StartMonth', NULL),
    ('CoverageAllMonths', '1095-C', 'CoverageAllMonths', NULL),
    ('CoverageJan', '1095-C', 'CoverageJan', NULL),
    ('CoverageFeb', '1095-C', 'CoverageFeb', NULL),
    ('CoverageMar', '1095-C', 'CoverageMar', NULL),
    ('CoverageApril', '1095-C', 'CoverageApril', NULL),
    ('CoverageMay', '1095-C', 'CoverageMay', NULL),
    ('CoverageJune', '1095-C', 'CoverageJune', NULL),
    ('CoverageJuly', '1095-C', 'CoverageJuly', NULL),
    ('CoverageAug', '1095-C', 'CoverageAug', NULL),
    ('CoverageSep', '1095-C', 'CoverageSep', NULL),
    ('CoverageOct', '1095-C', 'CoverageOct', NULL),
    ('CoverageNov', '1095-C', 'CoverageNov', NULL),
    ('CoverageDec', '1095-C', 'CoverageDec', NULL),
    ('ContributionAllMonths', '1095-C', 'ContributionAllMonths', NULL),
    ('ContributionJan', '1095-C', 'ContributionJan', NULL),
    ('ContributionFeb', '1095-C', 'ContributionFeb', NULL),
    ('ContributionMar', '1095-C', 'ContributionMar', NULL),
    ('ContributionApril', '1095-C', 'ContributionApril', NULL),
    ('ContributionMay', '1095-C', 'ContributionMay', NULL),
    ('ContributionJune', '1095-C', 'ContributionJune', NULL),
    ('ContributionJuly', '1095-C', 'ContributionJuly', NULL),
    ('ContributionAug', '1095-C', 'ContributionAug', NULL),
    ('ContributionSep', '1095-C', 'ContributionSep', NULL),
    ('ContributionOct', '1095-C', 'ContributionOct', NULL),
    ('ContributionNov', '1095-C', 'ContributionNov', NULL),
    ('ContributionDec', '1095-C', 'ContributionDec', NULL),
    ('Section4980hAllMonths', '1095-C', 'Section4980hAllMonths', NULL),
    ('Section4980hJan', '1095-C', 'Section4980hJan', NULL),
    ('Section4980hFeb', '1095-C', 'Section4980hFeb', NULL),
    ('Section4980hMar', '1095-C', 'Section4980hMar', NULL),
    ('Section4980hApril', '1095-C', 'Section4980hApril', NULL),
    ('Section4980hMay', '1095-C', 'Section4980hMay', NULL),
    ('Section4980hJune', '1095-C', 'Section4980hJune', NULL),
    ('Section4980hJuly', '1095-C', 'Section4980hJuly', NULL),
    ('Section4980hAug', '1095-C', 'Section4980hAug', NULL),
    ('Section4980hSep', '1095-C', 'Section4980hSep', NULL),
    ('Section4980hOct', '1095-C', 'Section4980hOct', NULL),
    ('Section4980hNov', '1095-C', 'Section4980hNov', NULL),
    ('Section4980hDec', '1095-C', 'Section4980hDec', NULL),
    ('L17_FirstName', '1095-C', 'L17_FirstName', NULL),
    ('L17_MI', '1095-C', 'L17_MI', NULL),
    ('L17_LastName', '1095-C', 'L17_LastName', NULL),
    ('L17_Suffix', '1095-C', 'L17_Suffix', NULL),
    ('L17_TIN', '1095-C', 'L17_TIN', NULL),
    ('L17_Dob', '1095-C', 'L17_Dob', NULL),
    ('Is17AllMonths', '1095-C', 'Is17AllMonths', NULL),
    ('Is17Jan', '1095-C', 'Is17Jan', NULL),
    ('Is17Feb', '1095-C', 'Is17Feb', NULL),
    ('Is17Mar', '1095-C', 'Is17Mar', NULL),
    ('Is17April', '1095-C', 'Is17April', NULL),
    ('Is17May', '1095-C', 'Is17May', NULL),
    ('Is17June', '1095-C', 'Is17June', NULL),
    ('Is17July', '1095-C', 'Is17July', NULL),
    ('Is17Aug', '1095-C', 'Is17Aug', NULL),
    ('Is17Sep', '1095-C', 'Is17Sep', NULL),
    ('Is17Oct', '1095-C', 'Is17Oct', NULL),
    ('Is17Nov', '1095-C', 'Is17Nov', NULL),
    ('Is17Dec', '1095-C', 'Is17Dec', NULL),
    ('L18_FirstName', '1095-C', 'L18_FirstName', NULL),
    ('L18_MI', '1095-C', 'L18_MI', NULL),
    ('L18_LastName', '1095-C', 'L18_LastName', NULL),
    ('L18_Suffix', '1095-C', 'L18_Suffix', NULL),
    ('L18_TIN', '1095-C', 'L18_TIN', NULL),
    ('L18_Dob', '1095-C', 'L18_Dob', NULL),
    ('Is18AllMonths', '1095-C', 'Is18AllMonths', NULL),
    ('Is18Jan', '1095-C', 'Is18Jan', NULL),
    ('Is18Feb', '1095-C', 'Is18Feb', NULL),
    ('Is18Mar', '1095-C', 'Is18Mar', NULL),
    ('Is18April', '1095-C', 'Is18April', NULL),
    ('Is18May', '1095-C', 'Is18May', NULL),
    ('Is18June', '1095-C', 'Is18June', NULL),
    ('Is18July', '1095-C', 'Is18July', NULL),
    ('Is18Aug', '1095-C', 'Is18Aug', NULL),
    ('Is18Sep', '1095-C', 'Is18Sep', NULL),
    ('Is18Oct', '1095-C', 'Is18Oct', NULL),
    ('Is18Nov', '1095-C', 'Is18Nov', NULL),
    ('Is18Dec', '1095-C', 'Is18Dec', NULL),
    ('L19_FirstName', '1095-C', 'L19_FirstName', NULL),
    ('L19_MI', '1095-C', 'L19_MI', NULL),
    ('L19_LastName', '1095-C', 'L19_LastName', NULL),
    ('L19_Suffix', '1095-C', 'L19_Suffix', NULL),
    ('L19_TIN', '1095-C', 'L19_TIN', NULL),
    ('L19_Dob', '1095-C', 'L19_Dob', NULL),
    ('Is19AllMonths', '1095-C', 'Is19AllMonths', NULL),
    ('Is19Jan', '1095-C', 'Is19Jan', NULL),
    ('Is19Feb', '1095-C', 'Is19Feb', NULL),
    ('Is19Mar', '1095-C', 'Is19Mar', NULL),
    ('Is19April', '1095-C', 'Is19April', NULL),
    ('Is19May', '1095-C', 'Is19May', NULL),
    ('Is19June', '1095-C', 'Is19June', NULL),
    ('Is19July', '1095-C', 'Is19July', NULL),
    ('Is19Aug', '1095-C', 'Is19Aug', NULL),
    ('Is19Sep', '1095-C', 'Is19Sep', NULL),
    ('Is19Oct', '1095-C', 'Is19Oct', NULL),
    ('Is19Nov', '1095-C', 'Is19Nov', NULL),
    ('Is19Dec', '1095-C', 'Is19Dec', NULL),
    ('L20_FirstName', '1095-C', 'L20_FirstName', NULL),
    ('L20_MI', '1095-C', 'L20_MI', NULL),
    ('L20_LastName', '1095-C', 'L20_LastName', NULL),
    ('L20_Suffix', '1095-C', 'L20_Suffix', NULL),
    ('L20_TIN', '1095-C', 'L20_TIN', NULL),
    ('L20_Dob', '1095-C', 'L20_Dob', NULL),
    ('Is20AllMonths', '1095-C', 'Is20AllMonths', NULL),
    ('Is20Jan', '1095-C', 'Is20Jan', NULL),
    ('Is20Feb', '1095-C', 'Is20Feb', NULL),
    ('Is20Mar', '1095-C', 'Is20Mar', NULL),
    ('Is20April', '1095-C', 'Is20April', NULL),
    ('Is20May', '1095-C', 'Is20May', NULL),
    ('Is20June', '1095-C', 'Is20June', NULL),
    ('Is20July', '1095-C', 'Is20July', NULL),
    ('Is20Aug', '1095-C', 'Is20Aug', NULL),
    ('Is20Sep', '1095-C', 'Is20Sep', NULL),
    ('Is20Oct', '1095-C', 'Is20Oct', NULL),
    ('Is20Nov', '1095-C', 'Is20Nov', NULL),
    ('Is20Dec', '1095-C', 'Is20Dec', NULL),
    ('L21_FirstName', '1095-C', 'L21_FirstName', NULL),
    ('L21_MI', '1095-C', 'L21_MI', NULL),
    ('L21_LastName', '1095-C', 'L21_LastName', NULL),
    ('L21_Suffix', '1095-C', 'L21_Suffix', NULL),
    ('L21_TIN', '1095-C', 'L21_TIN', NULL),
    ('L21_Dob', '1095-C', 'L21_Dob', NULL),
    ('Is21AllMonths', '1095-C', 'Is21AllMonths', NULL),
    ('Is21Jan', '1095-C', 'Is21Jan', NULL),
    ('Is21Feb', '1095-C', 'Is21Feb', NULL),
    ('Is21Mar', '1095-C', 'Is21Mar', NULL),
    ('Is21April', '1095-C', 'Is21April', NULL),
    ('Is21May', '1095-C', 'Is21May', NULL),
    ('Is21June', '1095-C', 'Is21June', NULL),
    ('Is21July', '1095-C', 'Is21July', NULL),
    ('Is21Aug', '1095-C', 'Is21Aug', NULL),
    ('Is21Sep', '1095-C', 'Is21Sep', NULL),
    ('Is21Oct', '1095-C', 'Is21Oct', NULL),
    ('Is21Nov', '1095-C', 'Is21Nov', NULL),
    ('Is21Dec', '1095-C', 'Is21Dec', NULL),
    ('L22_FirstName', '1095-C', 'L22_FirstName', NULL),
    ('L22_MI', '1095-C', 'L22_MI', NULL),
    ('L22_LastName', '1095-C', 'L22_LastName', NULL),
    ('L22_Suffix', '1095-C', 'L22_Suffix', NULL),
    ('L22_TIN', '1095-C', 'L22_TIN', NULL),
    ('L22_Dob', '1095-C', 'L22_Dob', NULL),
    ('Is22AllMonths', '1095-C', 'Is22AllMonths', NULL),
    ('Is22Jan', '1095-C', 'Is22Jan', NULL),
    ('Is22Feb', '1095-C', 'Is22Feb', NULL),
    ('Is22Mar', '1095-C', 'Is22Mar', NULL),
    ('Is22April', '1095-C', 'Is22April', NULL),
    ('Is22May', '1095-C', 'Is22May', NULL),
    ('Is22June', '1095-C', 'Is22June', NULL),
    ('Is22July', '1095-C', 'Is22July', NULL),
    ('Is22Aug', '1095-C', 'Is22Aug', NULL),
    ('Is22Sep', '1095-C', 'Is22Sep', NULL),
    ('Is22Oct', '1095-C', 'Is22Oct', NULL),
    ('Is22Nov', '1095-C', 'Is22Nov', NULL),
    ('Is22Dec', '1095-C', 'Is22Dec', NULL),
    ('IsCOVERAGE', '1095-C', 'IsCOVERAGE', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('ControlNo', 'W-2', 'ControlNo', NULL),
    ('AmtWages', 'W-2', 'AmtWages', NULL),
    ('AmtFedIncomeTWH', 'W-2', 'AmtFedIncomeTWH', NULL),
    ('AmtSSWages', 'W-2', 'AmtSSWages', NULL),
    ('AmtSSTWH', 'W-2', 'AmtSSTWH', NULL),
    ('AmtMedicareWagesTips', 'W-2', 'AmtMedicareWagesTips', NULL),
    ('AmtMedicareTWH', 'W-2', 'AmtMedicareTWH', NULL),
    ('AmtSSTips', 'W-2', 'AmtSSTips', NULL),
    ('AmtAllocatedTips', 'W-2', 'AmtAllocatedTips', NULL),
    ('AmtDependentCareBenefits', 'W-2', 'AmtDependentCareBenefits', NULL),
    ('AmtNonqualifiedPlans', 'W-2', 'AmtNonqualifiedPlans', NULL),
    ('VerificationCode', 'W-2', 'VerificationCode', NULL),
    ('CodeA', 'W-2', 'CodeA', NULL),
    ('CodeB', 'W-2', 'CodeB', NULL),
    ('CodeC', 'W-2', 'CodeC', NULL),
    ('CodeD', 'W-2', 'CodeD', NULL),
    ('AmtA', 'W-2', 'AmtA', NULL),
    ('AmtB', 'W-2', 'AmtB', NULL),
    ('AmtC', 'W-2', 'AmtC', NULL),
    ('AmtD', 'W-2', 'AmtD', NULL),
    ('CodeAyear', 'W-2', 'CodeAyear', NULL),
    ('CodeBYear', 'W-2', 'CodeBYear', NULL),
    ('CodeCYear', 'W-2', 'CodeCYear', NULL),
    ('CodeDYear', 'W-2', 'CodeDYear', NULL),
    ('IsStatutoryEmployee', 'W-2', 'IsStatutoryEmployee', NULL),
    ('IsRetirementPlan', 'W-2', 'IsRetirementPlan', NULL),
    ('IsThirdPartySickPay', 'W-2', 'IsThirdPartySickPay', NULL),
    ('OtherLine1', 'W-2', 'OtherLine1', NULL),
    ('OtherAmtLine1', 'W-2', 'OtherAmtLine1', NULL),
    ('OtherLine2', 'W-2', 'OtherLine2', NULL),
    ('OtherAmtLine2', 'W-2', 'OtherAmtLine2', NULL),
    ('OtherLine3', 'W-2', 'OtherLine3', NULL),
    ('OtherAmtLine3', 'W-2', 'OtherAmtLine3', NULL),
    ('StateCode1', 'W-2', 'StateCode1', NULL),
    ('StateCode2', 'W-2', 'StateCode2', NULL),
    ('StateId1', 'W-2', 'StateId1', NULL),
    ('StateId2', 'W-2', 'StateId2', NULL),
    ('AmtStateWages1', 'W-2', 'AmtStateWages1', NULL),
    ('AmtStateWages2', 'W-2', 'AmtStateWages2', NULL),
    ('AmtStateIncome1', 'W-2', 'AmtStateIncome1', NULL),
    ('AmtStateIncome2', 'W-2', 'AmtStateIncome2', NULL),
    ('AmtLocalWages1', 'W-2', 'AmtLocalWages1', NULL),
    ('AmtLocalWages2', 'W-2', 'AmtLocalWages2', NULL),
    ('AmtLocalIncome1', 'W-2', 'AmtLocalIncome1', NULL),
    ('AmtLocalIncome2', 'W-2', 'AmtLocalIncome2', NULL),
    ('LocalityName1', 'W-2', 'LocalityName1', NULL),
    ('LocalityName2', 'W-2', 'LocalityName2', NULL);
INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) VALUES
    ('WagesReported', 'W-2C', 'WagesReported', NULL),
    ('WagesCorrect', 'W-2C', 'WagesCorrect', NULL),
    ('FederalTaxReported', 'W-2C', 'FederalTaxReported', NULL),
    ('FederalTaxCorrect', 'W-2C', 'FederalTaxCorrect', NULL),
    ('SSwagesReported', 'W-2C', 'SSwagesReported', NULL),
    ('SSwagesCorrect', 'W-2C', 'SSwagesCorrect', NULL),
    ('SStaxReported', 'W-2C', 'SStaxReported', NULL),
    ('SStaxCorrect', 'W-2C', 'SStaxCorrect', NULL),
    ('MedicareWagesReported', 'W-2C', 'MedicareWagesReported', NULL),
    ('MedicareWagesCorrect', 'W-2C', 'MedicareWagesCorrect', NULL),
    ('MedicareTaxReported', 'W-2C', 'MedicareTaxReported', NULL),
    ('MedicareTaxCorrect', 'W-2C', 'MedicareTaxCorrect', NULL),
    ('SStipsReported', 'W-2C', 'SStipsReported', NULL),
    ('SStipsCorrect', 'W-2C', 'SStipsCorrect', NULL),
    ('AllocatedTipsReported', 'W-2C', 'AllocatedTipsReported', NULL),
    ('AllocatedTipsCorrect', 'W-2C', 'AllocatedTipsCorrect', NULL),
    ('DependentCareReported', 'W-2C', 'DependentCareReported', NULL),
    ('DependentCareCorrect', 'W-2C', 'DependentCareCorrect', NULL),
    ('NonqualifiedPlansReported', 'W-2C', 'NonqualifiedPlansReported', NULL),
    ('NonqualifiedPlansCorrect', 'W-2C', 'NonqualifiedPlansCorrect', NULL),
    ('ReportedCodeA', 'W-2C', 'ReportedCodeA', NULL),
    ('CorrectCodeA', 'W-2C', 'CorrectCodeA', NULL),
    ('ReportedCodeB', 'W-2C', 'ReportedCodeB', NULL),
    ('CorrectCodeB', 'W-2C', 'CorrectCodeB', NULL),
    ('ReportedCodeC', 'W-2C', 'ReportedCodeC', NULL),
    ('CorrectCodeC', 'W-2C', 'CorrectCodeC', NULL),
    ('ReportedCodeD', 'W-2C', 'ReportedCodeD', NULL),
    ('CorrectCodeD', 'W-2C', 'CorrectCodeD', NULL),
    ('ReportedAmtA', 'W-2C', 'ReportedAmtA', NULL),
    ('CorrectAmtA', 'W-2C', 'CorrectAmtA', NULL),
    ('ReportedAmtB', 'W-2C', 'ReportedAmtB', NULL),
    ('CorrectAmtB', 'W-2C', 'CorrectAmtB', NULL),
    ('ReportedAmtC', 'W-2C', 'ReportedAmtC', NULL),
    ('CorrectAmtC', 'W-2C', 'CorrectAmtC', NULL),
    ('ReportedAmtD', 'W-2C', 'ReportedAmtD', NULL),
    ('CorrectAmtD', 'W-2C', 'CorrectAmtD', NULL),
    ('ReportedCodeAyear', 'W-2C', 'ReportedCodeAyear', NULL),
    ('CorrectCodeAyear', 'W-2C', 'CorrectCodeAyear', NULL),
    ('ReportedCodeBYear', 'W-2C', 'ReportedCodeBYear', NULL),
    ('CorrectCodeBYear', 'W-2C', 'CorrectCodeBYear', NULL),
    ('ReportedCodeCYear', 'W-2C', 'ReportedCodeCYear', NULL),
    ('CorrectCodeCYear', 'W-2C', 'CorrectCodeCYear', NULL),
    ('ReportedCodeDYear', 'W-2C', 'ReportedCodeDYear', NULL),
    ('CorrectCodeDYear', 'W-2C', 'CorrectCodeDYear', NULL),
    ('IsStatutoryEmployeeReported', 'W-2C', 'IsStatutoryEmployeeReported', NULL),
    ('IsStatutoryEmployeeCorrect', 'W-2C', 'IsStatutoryEmployeeCorrect', NULL),
    ('IsRetirementPlanReported', 'W-2C', 'IsRetirementPlanReported', NULL),
    ('IsRetirementPlanCorrect', 'W-2C', 'IsRetirementPlanCorrect', NULL),
    ('IsThirdPartySickPayReported', 'W-2C', 'IsThirdPartySickPayReported', NULL),
    ('IsThirdPartySickPayCorrect', 'W-2C', 'IsThirdPartySickPayCorrect', NULL),
    ('OtherLine1Reported', 'W-2C', 'OtherLine1Reported', NULL),
    ('OtherAmt1Reported', 'W-2C', 'OtherAmt1Reported', NULL),
    ('OtherLine1Correct', 'W-2C', 'OtherLine1Correct', NULL),
    ('OtherAmt1Correct', 'W-2C', 'OtherAmt1Correct', NULL),
    ('OtherLine2Reported', 'W-2C', 'OtherLine2Reported', NULL),
    ('OtherAmt2Reported', 'W-2C', 'OtherAmt2Reported', NULL),
    ('OtherLine2Correct', 'W-2C', 'OtherLine2Correct', NULL),
    ('OtherAmt2Correct', 'W-2C', 'OtherAmt2Correct', NULL),
    ('OtherLine3Reported', 'W-2C', 'OtherLine3Reported', NULL),
    ('OtherAmt3Reported', 'W-2C', 'OtherAmt3Reported', NULL),
    ('OtherLine3Correct', 'W-2C', 'OtherLine3Correct', NULL),
    ('OtherAmt3Correct', 'W-2C', 'OtherAmt3Correct', NULL),
    ('StateCode1Reported', 'W-2C', 'StateCode1Reported', NULL),
    ('StateCode1Correct', 'W-2C', 'StateCode1Correct', NULL),
    ('StateId1Reported', 'W-2C', 'StateId1Reported', NULL),
    ('StateId1Correct', 'W-2C', 'StateId1Correct', NULL),
    ('AmtStateWages1Reported', 'W-2C', 'AmtStateWages1Reported', NULL),
    ('AmtStateWages1Correct', 'W-2C', 'AmtStateWages1Correct', NULL),
    ('AmtStateTax1Reported', 'W-2C', 'AmtStateTax1Reported', NULL),
    ('AmtStateTax1Correct', 'W-2C', 'AmtStateTax1Correct', NULL),
    ('AmtLocalWages1Reported', 'W-2C', 'AmtLocalWages1Reported', NULL),
    ('AmtLocalWages1Correct', 'W-2C', 'AmtLocalWages1Correct', NULL),
    ('AmtLocalTax1Reported', 'W-2C', 'AmtLocalTax1Reported', NULL),
    ('AmtLocalTax1Correct', 'W-2C', 'AmtLocalTax1Correct', NULL),
    ('LocalityName1Reported', 'W-2C', 'LocalityName1Reported', NULL),
    ('LocalityName1Correct', 'W-2C', 'LocalityName1Correct', NULL),
    ('StateCode2Reported', 'W-2C', 'StateCode2Reported', NULL),
    ('StateCode2Correct', 'W-2C', 'StateCode2Correct', NULL),
    ('StateId2Reported', 'W-2C', 'StateId2Reported', NULL),
    ('StateId2Correct', 'W-2C', 'StateId2Correct', NULL),
    ('AmtStateWages2Reported', 'W-2C', 'AmtStateWages2Reported', NULL),
    ('AmtStateWages2Correct', 'W-2C', 'AmtStateWages2Correct', NULL),
    ('AmtStateTax2Reported', 'W-2C', 'AmtStateTax2Reported', NULL),
    ('AmtStateTax2Correct', 'W-2C', 'AmtStateTax2Correct', NULL),
    ('AmtLocalWages2Reported', 'W-2C', 'AmtLocalWages2Reported', NULL),
    ('AmtLocalWages2Correct', 'W-2C', 'AmtLocalWages2Correct', NULL),
    ('AmtLocalTax2Reported', 'W-2C', 'AmtLocalTax2Reported', NULL),
    ('AmtLocalTax2Correct', 'W-2C', 'AmtLocalTax2Correct', NULL),
    ('LocalityName2Reported', 'W-2C', 'LocalityName2Reported', NULL),
    ('LocalityName2Correct', 'W-2C', 'LocalityName2Correct', NULL);
