Imports System.Data.SQLite
Imports System.Globalization
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' Tax form printing: the payer's forms of a form type, one row per printed form, and the
    ''' labelled boxes each form prints.
    ''' </summary>
    Public Class TaxPrintVM
        Inherits _BaseVM

        ''' <summary>
        ''' Layout text is a list of boxes separated by "|", each written as "label=column+column".
        ''' Payer ends without a "|" and Recipient both starts and ends with one, so Payer &amp;
        ''' Recipient forms a complete box list. Form-specific boxes can then be appended directly
        ''' after it. In the 1098 variant, Replace rewrites both "PAYER'S" labels, the name and the
        ''' TIN, because it acts on every occurrence.
        ''' </summary>
        Private Const Payer As String = "*PAYER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no.=P_NAME+P_NAME2+P_ADDRLN1+P_ADDRLN2+FilerCity+FilerState+FilerZip+Phone|PAYER'S TIN=FEDERALID"
        ''' <summary>
        ''' The trailing "|" is required: each Layouts entry appends its first form box straight
        ''' onto this string. Dropping the separator would merge the name-address box with the
        ''' form's first box.
        ''' </summary>
        Private Const Recipient As String = "|RECIPIENT'S TIN=R_SSN|Account number=ACCT_NO|VOID=IsVoid|CORRECTED=IsCorrected|*RECIPIENT'S name=R_FNAME+R_MNAME+R_LNAME+R_SUFFIX+R_NAME2|*Street address (including apt. no.)=RecAddress1+RecAddress2|*City or town, state or province, country, and ZIP or foreign postal code=RecCity+RecState+RecZip|"
        ''' <summary>
        ''' Form1099 is a Const because it is plain concatenation. The 1098 variant needs Replace
        ''' calls, so it must be a Shared ReadOnly field. It is declared before Layouts, so it is
        ''' initialized before Layouts reads it.
        ''' </summary>
        Private Const Form1099 As String = Payer & Recipient
        ' On the 1098 and 1098-E the payer (filer) is the recipient or lender and the recipient the payer or borrower.
        Private Shared ReadOnly Form1098 As String = Payer.Replace("PAYER'S", "RECIPIENT'S/LENDER'S") & Recipient.Replace("RECIPIENT'S", "PAYER'S/BORROWER'S")
        ''' <summary>
        ''' These are the W-2 employer and employee boxes, labelled with the letters printed on the
        ''' form. Like Recipient, it ends with "|" so that the W-2 and W-2C entries can append their
        ''' numbered boxes directly.
        ''' </summary>
        Private Const Employee As String = "*c Employer's name, address, and ZIP code=P_NAME+P_NAME2+P_ADDRLN1+P_ADDRLN2+FilerCity+FilerState+FilerZip+Phone|b Employer identification number (EIN)=FEDERALID|a Employee's social security number=R_SSN|d Control number=ACCT_NO|VOID=IsVoid|*e Employee's first name and initial, last name, suffix=R_FNAME+R_MNAME+R_LNAME+R_SUFFIX|*f Employee's address and ZIP code=RecAddress1+RecAddress2+RecCity+RecState+RecZip|"
        ''' <summary>
        ''' This begins with "|" and has no trailing separator, so it can only be appended after a
        ''' layout's last box, as the 1099-DIV, G, INT and OID entries do. Each box lists both state
        ''' columns, which ColumnsText prints on one line separated by spaces.
        ''' </summary>
        Private Const State As String = "|State=State1+State2|State identification no.=StateIDNo1+StateIDNo2|State tax withheld=StateTaxWithheld1+StateTaxWithheld2"
        ''' <summary>
        ''' This is a template for the W-2C money boxes. The W-2C entry builds two copies of it. In
        ''' each copy, "=" becomes " - Previously reported=" or " - Correct information=", and "#"
        ''' becomes "Reported" or "Correct". For example, "1 Wages, tips, other compensation=Wages#"
        ''' turns into "1 Wages, tips, other compensation - Previously reported=WagesReported". In
        ''' box 12, "#CodeA" becomes "ReportedCodeA", but "CodeAyear" has no "#" and keeps its name.
        ''' Each box has exactly one "=", so only the label separator is rewritten. The template has
        ''' no outer "|", so the W-2C entry supplies it.
        ''' </summary>
        Private Const W2c As String = "1 Wages, tips, other compensation=Wages#|2 Federal income tax withheld=FederalTax#|3 Social security wages=SSwages#|4 Social security tax withheld=SStax#|5 Medicare wages and tips=MedicareWages#|6 Medicare tax withheld=MedicareTax#|7 Social security tips=SStips#|8 Allocated tips=AllocatedTips#|10 Dependent care benefits=DependentCare#|11 Nonqualified plans=NonqualifiedPlans#|12a=#CodeA+#AmtA+#CodeAyear|12b=#CodeB+#AmtB+#CodeBYear|12c=#CodeC+#AmtC+#CodeCYear|12d=#CodeD+#AmtD+#CodeDYear|13 Statutory employee=IsStatutoryEmployee#|13 Retirement plan=IsRetirementPlan#|13 Third-party sick pay=IsThirdPartySickPay#|*14 Other=OtherLine1#+OtherAmt1#+OtherLine2#+OtherAmt2#+OtherLine3#+OtherAmt3#|15 State / Employer's state ID number=StateCode1#+StateId1#+StateCode2#+StateId2#|16 State wages, tips, etc.=AmtStateWages1#+AmtStateWages2#|17 State income tax=AmtStateTax1#+AmtStateTax2#|18 Local wages, tips, etc.=AmtLocalWages1#+AmtLocalWages2#|19 Local income tax=AmtLocalTax1#+AmtLocalTax2#|20 Locality name=LocalityName1#+LocalityName2#"

        ''' <summary>
        ''' The boxes of each printable form type, in the order of the Tax Forms menu:
        ''' "label=column+column|...". The values of a box's columns are joined with spaces; a
        ''' column missing from the form's data is left out, and a box without any is not printed.
        ''' A label starting with "*" spans the page; "$column" is an amount; "Prefix*" lists the
        ''' columns starting with Prefix by the rest of their names (with their values, unless
        ''' check boxes).
        ''' </summary>
        Public Shared ReadOnly Layouts As New Dictionary(Of String, String) From {
            {"1098", Form1098 & "1 Mortgage interest received from payer(s)/borrower(s)=INTEREST|2 Outstanding mortgage principal=OutstandingMortgage|3 Mortgage origination date=OriginationDate|4 Refund of overpaid interest=OVERPAID|5 Mortgage insurance premiums=INSURANCE|6 Points paid on purchase of principal residence=POINTPAID|7 Address of property same as payer's=SameAddress|9 Number of properties securing the mortgage=NUMBERMORTGAGE|*8 Address or description of property securing mortgage=PropertyAddress1+PropertyAddress2+PropertyAddress3+DESC1+DESC2+DESC3+DESC4|*10 Other=Other1+Other2"},
            {"1098-E", Form1098 & "1 Student loan interest received by lender=INTEREST|2 Box 1 includes loan origination fees and/or capitalized interest=FeeIncluded"},
            {"1098-T", Form1099 & "1 Payments received for qualified tuition and related expenses=Tuition|2 Amounts billed for qualified tuition and related expenses=RelatedExpenses|3 Changed reporting method=IsReportMethod|4 Adjustments made for a prior year=Adjusted|5 Scholarships or grants=Grants|6 Adjustments to scholarships or grants for a prior year=AmtAdjustPriorYear|7 Amounts include an academic period beginning January-March=IsAcademicPeriod|8 At least half-time student=IsHalfTime|9 Graduate student=IsGraduate|10 Ins. contract reimb./refund=AmtRefund|Service provider/acct. no.=ServiceProvider"},
            {"1099-A", Form1099 & "1 Date of lender's acquisition or knowledge of abandonment=AcquisitionDate|2 Balance of principal outstanding=Balance|4 Fair market value of property=FairMarket|5 Borrower personally liable for repayment of the debt=Liabilities|*6 Description of property=Desc1+Desc2+Desc3"},
            {"1099-B", Form1099 & "FATCA filing requirement=FATCA|2nd TIN not.=TIN_2|CUSIP number=CUSIP|Applicable check box on Form 8949=FORM8949Code+FORM8949CodeDescription|*1a Description of property=PropertyDescription|1b Date acquired=DateAcquired|1c Date sold or disposed=DateSold|1d Proceeds=Proceeds|1e Cost or other basis=Costs|1f Accrued market discount=Market|1g Wash sale loss disallowed=WashSales|2 Short-term gain or loss=ShortTerm|2 Long-term gain or loss=LongTerm|2 Ordinary=Ordinary|3 Collectibles=Collectibles|4 Federal income tax withheld=FedTax|5 Noncovered security=Noncovered|6 Reported to IRS: Gross proceeds=GrossProceeds|6 Reported to IRS: Net proceeds=NetProceeds|7 Loss not allowed based on amount in 1d=LossNotAllowed|8 Profit or (loss) realized on closed contracts=CurrentClosedContract|9 Unrealized profit or (loss) on open contracts, prior year=PriorOpenContract|10 Unrealized profit or (loss) on open contracts, this year=CurrentOpenContract|11 Aggregate profit or (loss) on contracts=AggregateProfit|12 Basis reported to IRS=IrsReported|13 Bartering=Bartering|14 State name=State1+State2|15 State identification no.=StateIdNo1+StateIdNo2|16 State tax withheld=StateTax1+StateTax2"},
            {"1099-C", Form1099 & "1 Date of identifiable event=EventDate|2 Amount of debt discharged=AmtDebt|3 Interest, if included in box 2=Interest|*4 Debt description=Description1+Description2|5 Debtor personally liable for repayment of the debt=IsLiable|6 Identifiable event code=EventCode|7 Fair market value of property=Market"},
            {"1099-CAP", Form1099 & "1 Date of sale or exchange=DateOfSale|2 Aggregate amount received=AmtAggregate|3 Number of shares exchanged=NumberOfShares|*4 Classes of stock exchanged=StockClass+Desc1+Desc2"},
            {"1099-DIV", Form1099 & "FATCA filing requirement=FATCA|2nd TIN not.=TIN_2|1a Total ordinary dividends=AmtTotalDividends|1b Qualified dividends=AmtQualifiedDividends|2a Total capital gain distr.=AmtTotalCapital|2b Unrecap. Sec. 1250 gain=AmtSec1250Gain|2c Section 1202 gain=AmtSec1202Gain|2d Collectibles (28%) gain=AmtCollectibles|3 Nondividend distributions=AmtNonDividend|4 Federal income tax withheld=AmtFederalTax|5 Section 199A dividends=AmtSection199A|6 Investment expenses=AmtExpenses|7 Foreign tax paid=AmtForeignTax|8 Foreign country or U.S. possession=CountryPossession|9 Cash liquidation distributions=AmtCashLiquidation|10 Noncash liquidation distributions=AmtNonCashLiquidation|11 Exempt-interest dividends=AmtExemptInterest|12 Specified private activity bond interest dividends=AmtBondInterest" & State},
            {"1099-G", Form1099 & "1 Unemployment compensation=Unemployment|2 State or local income tax refunds, credits, or offsets=StateRefunds|3 Box 2 amount is for tax year=Box2TaxYear|4 Federal income tax withheld=FederalTax|5 RTAA payments=RTAA|6 Taxable grants=Grants|7 Agriculture payments=Agriculture|8 Box 2 is trade or business income=IsTradeIncome|9 Market gain=MarketGain" & State},
            {"1099-INT", Form1099 & "FATCA filing requirement=FATCA|2nd TIN not.=TIN_2|Payer's RTN=PayerRTN|1 Interest income=InterestIncome|2 Early withdrawal penalty=EarlyWithdrawal|3 Interest on U.S. Savings Bonds and Treas. obligations=USSavingsAndTreas|4 Federal income tax withheld=FederalIncome|5 Investment expenses=Investment|6 Foreign tax paid=ForeignTax|7 Foreign country or U.S. possession=ForeignOrUSpossession|8 Tax-exempt interest=TaxExempt|9 Specified private activity bond interest=SpecifiedPrivate|10 Market discount=MarketDiscount|11 Bond premium=BondPremium|12 Bond premium on Treasury obligations=BondPremiumOnTreasury|13 Bond premium on tax-exempt bond=BondPremiumOnTaxExempt|14 Tax-exempt and tax credit bond CUSIP no.=TaxExemptAndCUSIPNo" & State},
            {"1099-LTC", Form1099 & "1 Gross long-term care benefits paid=GrossBenefits|2 Accelerated death benefits paid=DeathBenefits|3 Per diem=IsPerDiem|3 Reimbursed amount=IsReimbursed|INSURED'S taxpayer identification no.=InsuredTaxId|*INSURED'S name, street address, city, state, and ZIP code=InsuredName1+InsuredName2+InsuredAddress1+InsuredCity+InsuredState+InsuredZip|4 Qualified contract=IsQualifiedContract|5 Chronically ill=IsChronically|5 Terminally ill=IsTerminally|5 Date certified=DateCertified"},
            {"1099-MISC", Form1099 & "FATCA filing requirement=FATCA|2nd TIN not.=TIN_2|1 Rents=RENTS|2 Royalties=ROYALTY|3 Other income=OTHER_INC|4 Federal income tax withheld=FEDTX_WH|5 Fishing boat proceeds=FISH_BOAT|6 Medical and health care payments=MED_PMTS|7 Nonemployee compensation=NONEE_COM|8 Substitute payments in lieu of dividends or interest=SUB_PMTS|9 Direct sales of $5,000 or more of consumer products for resale=DIR_SALES|10 Crop insurance proceeds=CROP_INS|13 Excess golden parachute payments=PARACHUTE|14 Gross proceeds paid to an attorney=ATTORNEYPAID|15a Section 409A deferrals=Deferral409A|15b Section 409A income=Income409A|16 State tax withheld=STATETX1+STATETX2|17 State/Payer's state no.=P_STATE1+P_STATEID1+P_STATE2+P_STATEID2|18 State income=STATEINC1+STATEINC2"},
            {"1099-OID", Form1099 & "FATCA filing requirement=IsFATCA|2nd TIN not.=IsSecondNoticed|1 Original issue discount=OriginalIssue|2 Other periodic interest=PeriodicInterest|3 Early withdrawal penalty=Penalty|4 Federal income tax withheld=FederalTax|5 Market discount=MaketDiscount|6 Acquisition premium=Acquisition|*7 Description=Description1+Description2|8 Original issue discount on U.S. Treasury obligations=UsTreasury|9 Investment expenses=Expenses|10 Bond premium=BondPremium|11 Tax-exempt OID=ExemptOID" & State},
            {"1099-PATR", Form1099 & "2nd TIN not.=IsSecondNoticed|1 Patronage dividends=Patronage|2 Nonpatronage distributions=NonPatronage|3 Per-unit retain allocations=PerUnit|4 Federal income tax withheld=FederalTax|5 Redemption of nonqualified notices and retain allocations=Redemption|6 Domestic production activities deduction=Domestic|7 Investment credit=Investment|8 Work opportunity credit=WorkCredit|9 Patron's AMT adjustment=Adjustment|10 Other credits and deductions=OtherCredits+OtherDesc"},
            {"1099-Q", Form1099 & "1 Gross distribution=GrossDistribution|2 Earnings=Earnings|3 Basis=Basis|4 Trustee-to-trustee transfer=IsTrustee|5 Private=IsPrivate|5 State=IsState|5 Coverdell ESA=IsCoverdell|6 Designated beneficiary is not the recipient=IsBeneficiary|Fair market value=FairMarket|Distribution code=DistribCode"},
            {"1099-R", Form1099 & "FATCA filing requirement=FATCA|Date of payment=PaymentDate|1 Gross distribution=AmtGrossDistribution|2a Taxable amount=AmtTaxable|2b Taxable amount not determined=IsNotDetermined|2b Total distribution=IsTotalDistribution|3 Capital gain (included in box 2a)=AmtCapitalGain|4 Federal income tax withheld=AmtFederalTax|5 Employee contributions or insurance premiums=AmtInsurance|6 Net unrealized appreciation in employer's securities=AmtSecurities|7 Distribution code(s)=DistributionCode|7 IRA/SEP/SIMPLE=IsIRASEPSIMPLE|8 Other=AmtOther+PercentOther|9a Your percentage of total distribution=YourPercentage|9b Total employee contributions=AmtTotalContribution|10 Amount allocable to IRR within 5 years=AmtToIRR|11 1st year of desig. Roth contrib.=FirstYearOfRoth|12 State tax withheld=StateTaxWithheld1+StateTaxWithheld2|13 State/Payer's state no.=State1+StateIdNo1+State2+StateIdNo2|14 State distribution=StateDistribution1+StateDistribution2|15 Local tax withheld=LocalTaxWithheld1+LocalTaxWithheld2|16 Name of locality=Local1+Local2|17 Local distribution=LocalDistribution1+LocalDistribution2"},
            {"1099-S", Form1099 & "1 Date of closing=ClosingDate|2 Gross proceeds=AmtGrossProceeds|4 Property or services received as part of the consideration=IsServices|5 Transferor is a foreign person=IsForeigner|6 Buyer's part of real estate tax=AmtRealEstateTax|*3 Address or legal description=Description1+Description2+Description3"},
            {"1099-SA", Form1099 & "1 Gross distribution=GrossDistribution|2 Earnings on excess cont.=Earnings|3 Distribution code=DistributionCode|4 FMV on date of death=FairMaket|5 HSA=IsHSA|5 Archer MSA=IsArcherHSA|5 MA MSA=IsMaHSA"},
            {"W-2G", Form1099 & "1 Reportable winnings=ReportWinnings|2 Date won=DateWon|3 Type of wager=WagerType|4 Federal income tax withheld=FederalTax|5 Transaction=TransactionName|6 Race=RaceName|7 Winnings from identical wagers=WagerWinnings|8 Cashier=CashierNumber|10 Window=WindowNumber|11 First I.D.=FirstId|12 Second I.D.=SecondId|13 State/Payer's state identification no.=StateName+StateId|14 State winnings=StateWinnings|15 State income tax withheld=StateTaxWithheld|16 Local winnings=LocalWinnings|17 Local income tax withheld=LocalTaxWithheld|18 Name of locality=LocalName"},
            {"3921", Form1099 & "1 Date option granted=DateGranted|2 Date option exercised=DateExercised|3 Exercise price per share=ExercisePrice|4 Fair market value per share on exercise date=FairMarket|5 No. of shares transferred=Shares|*6 Corporation whose stock is being transferred, if other than transferor=PropertyDesc1+PropertyDesc2+PropertyDesc3+PropertyDesc4"},
            {"3922", Form1099 & "1 Date option granted=DateGranted|2 Date option exercised=DateExercised|3 Fair market value per share on grant date=FMVGrant|4 Fair market value per share on exercise date=FMVExercise|5 Exercise price paid per share=ExercisePrice|6 No. of shares transferred=Shares|7 Date legal title transferred=DateTransferred|8 Exercise price per share as if exercised on the grant date=DeterminedOption"},
            {"5498", Form1099 & "1 IRA contributions=IraContributions|2 Rollover contributions=Rollover|3 Roth IRA conversion amount=RothIraConversion|4 Recharacterized contributions=Recharacterized|5 Fair market value of account=FairMarket|6 Life insurance cost included in box 1=LifeInsurance|7 IRA=IsIRA|7 SEP=IsSEP|7 SIMPLE=IsSIMPLE|7 Roth IRA=IsRothIRA|8 SEP contributions=AmtSEP|9 SIMPLE contributions=AmtSIMPLE|10 Roth IRA contributions=AmtRothIRA|11 RMD for next year=IsRMD|12a RMD date=DateRMD|12b RMD amount=AmtRMD|13a Postponed contribution=Postponed|13b Year=YearPostponed|13c Code=CodePostponed|14a Repayments=Repayments|14b Code=CodeRepayments|15a FMV of certain specified assets=AssetFairMarket|15b Code(s)=CodeAsset"},
            {"5498-ESA", Form1099 & "1 Coverdell ESA contributions=AmtESA|2 Rollover contributions=Rollover"},
            {"5498-SA", Form1099 & "1 Archer MSA contributions made by employee or self-employed person=TotalContributions|2 Total contributions made in the tax year=ContributionCurrentYear|3 Total HSA or Archer MSA contributions made next year for the tax year=ContributionNextYear|4 Rollover contributions=Rollover|5 Fair market value of HSA, Archer MSA, or MA MSA=FairMarket|6 HSA=IsHSA|6 Archer MSA=IsArcherMSA|6 MA MSA=IsMaMSA"},
            {"W-2", Employee & "1 Wages, tips, other compensation=Wages|2 Federal income tax withheld=FEDTX_WH|3 Social security wages=SS_WAGES|4 Social security tax withheld=SSTX_WH|5 Medicare wages and tips=MED_WAGES|6 Medicare tax withheld=MEDTX_WH|7 Social security tips=SS_TIPS|8 Allocated tips=ALLOC_TIPS|9 Verification code=VerificationCode|10 Dependent care benefits=DEP_BENF|11 Nonqualified plans=NON_PLAN|12a=CodeA+AmtA+CodeAyear|12b=CodeB+AmtB+CodeBYear|12c=CodeC+AmtC+CodeCYear|12d=CodeD+AmtD+CodeDYear|13 Statutory employee=IsStatutoryEmployee|13 Retirement plan=IsRetirementPlan|13 Third-party sick pay=IsThirdPartySickPay|*14 Other=OtherLine1+OtherAmtLine1+OtherLine2+OtherAmtLine2+OtherLine3+OtherAmtLine3|15 State / Employer's state ID number=StateCode1+StateId1+StateCode2+StateId2|16 State wages, tips, etc.=AmtStateWages1+AmtStateWages2|17 State income tax=AmtStateIncome1+AmtStateIncome2|18 Local wages, tips, etc.=AmtLocalWages1+AmtLocalWages2|19 Local income tax=AmtLocalIncome1+AmtLocalIncome2|20 Locality name=LocalityName1+LocalityName2"},
            {"W-2C", Employee & "c Tax year/Form corrected=YearCorrected|e Corrected SSN and/or name=IsCorrectedNameOrSSN|f Employee's previously reported SSN=ReportedSSN|g Employee's previously reported name=ReportedName|" &
                W2c.Replace("=", " - Previously reported=").Replace("#", "Reported") & "|" & W2c.Replace("=", " - Correct information=").Replace("#", "Correct")},
            {"1095-B", "1 Name of responsible individual=R_FNAME+R_MNAME+R_LNAME+R_SUFFIX+R_NAME2|2 Social security number (SSN)=R_SSN|3 Date of birth=RecipientDob|VOID=IsVoid|CORRECTED=IsCorrected|8 Origin of the health coverage=OriginCoverage|*4-7 Street address, city or town, state or province, country and ZIP or foreign postal code=RecAddress1+RecAddress2+RecCity+RecState+RecZip|" &
                "10 Employer name=EmployerName|11 Employer identification number (EIN)=EmployerEin|*12-15 Employer address=EmployerStreet+EmployerCity+EmployerState+EmployerPostal|16 Issuer or other coverage provider name=P_NAME+P_NAME2|17 Employer identification number (EIN)=FEDERALID|18 Contact telephone number=Phone|*19-22 Street address, city or town, state or province, country and ZIP or foreign postal code=P_ADDRLN1+P_ADDRLN2+FilerCity+FilerState+FilerZip|" &
                String.Join("|", Enumerable.Range(23, 18).Select(Function(n) $"{n} Covered individual=L{n}_FirstName+L{n}_MI+L{n}_LastName+L{n}_Suffix|{n} SSN or other TIN=L{n}_TIN|{n} DOB=L{n}_Dob|*{n} Covered months=Is{n}*"))},
            {"1095-C", "1 Name of employee=R_FNAME+R_MNAME+R_LNAME+R_SUFFIX+R_NAME2|2 Social security number (SSN)=R_SSN|VOID=IsVoid|CORRECTED=IsCorrected|*3-6 Street address, city or town, state or province, country and ZIP or foreign postal code=RecAddress1+RecAddress2+RecCity+RecState+RecZip|" &
                "7 Name of employer=P_NAME+P_NAME2|8 Employer identification number (EIN)=FEDERALID|10 Contact telephone number=Phone|*9, 11-13 Street address, city or town, state or province, country and ZIP or foreign postal code=P_ADDRLN1+P_ADDRLN2+FilerCity+FilerState+FilerZip|" &
                "Plan start month=StartMonth|Self-insured coverage=IsCOVERAGE|*14 Offer of coverage=Coverage*|*15 Employee required contribution=Contribution*|*16 Section 4980H safe harbor and other relief=Section4980h*|" &
                String.Join("|", Enumerable.Range(17, 18).Select(Function(n) $"{n} Covered individual=L{n}_FirstName+L{n}_MI+L{n}_LastName+L{n}_Suffix|{n} SSN or other TIN=L{n}_TIN|{n} DOB=L{n}_Dob|*{n} Covered months=Is{n}*"))},
            {"1094-B", "1 Filer's name=P_NAME+P_NAME2|2 Employer identification number (EIN)=FEDERALID|3 Name of person to contact=CompContactName+ContactTitle|4 Contact telephone number=Phone|*5-8 Street address, city or town, state or province, country and ZIP or foreign postal code=P_ADDRLN1+P_ADDRLN2+FilerCity+FilerState+FilerZip|9 Total number of Forms 1095-B submitted with this transmittal=TotalFormCount"},
            {"1094-C", "1 Name of ALE Member (Employer)=P_NAME+P_NAME2|2 Employer identification number (EIN)=FEDERALID|8 Contact telephone number=Phone|*3-6 Street address, city or town, state or province, country and ZIP or foreign postal code=P_ADDRLN1+P_ADDRLN2+FilerCity+FilerState+FilerZip|*7 Name of person to contact=FilerContactFirstName+FilerContactMI+FilerContactLastName+FilerContactSuffix+ContactTitle|" &
                "9 Name of Designated Government Entity=ProviderName|10 Employer identification number (EIN)=ProviderEin|16 Contact telephone number=ProviderPhone|*11-14 Street address, city or town, state or province, country and ZIP or foreign postal code=ProviderStreet+ProviderCity+ProviderState+ProviderPostal|*15 Name of person to contact=ProviderContactFirstName+ProviderContactMI+ProviderContactLastName+ProviderContactSuffix|" &
                "18 Total number of Forms 1095-C submitted with this transmittal=TotalFormCount|19 Authoritative Transmittal=IsAuthoritative|CORRECTED=IsCorrected|20 Total number of Forms 1095-C filed by or on behalf of ALE Member=TotalFormForALE|21 Member of an Aggregated ALE Group=IsMemberALEgroup|22 A. Qualifying Offer Method=IsQualifyingOffer|22 C. 98% Offer Method=Is98percent|" &
                String.Join("|", {"AllMonths"}.Concat(QueryBuilder.Months1095B).Select(Function(m, i) $"*{23 + i} {m}=P3{m}*")) & "|" &
                String.Join("|", Enumerable.Range(36, 30).Select(Function(n) $"{n} Other ALE Member: name, EIN=P4L{n}Name+P4L{n}EIN"))},
            {"1096", "*FILER'S name, street address, city or town, state or province, country, and ZIP or foreign postal code=EntityName1+EntityName2+AddressLine+AddressCity+AddressStateOrProvince+AddressCountryCode+AddressPostalCode|Name of person to contact=CompContactName|Telephone number=Phone|Email address=CompContactEmail|Fax number=Fax|1 Employer identification number=TaxId|3 Total number of forms=TotalFormCount|4 Federal income tax withheld=$FederalTaxWithheld|5 Total amount reported with this Form 1096=$TotalReportedAmount|6 Type of form filed=FormName"},
            {"W-3", "a Control number=ControlNo|c Total number of Forms W-2=W2number|d Establishment number=Establishment|e Employer identification number (EIN)=TaxId|b Kind of payer=Type|b Kind of employer=Kind|*f Employer's name=name1+name2|*g Employer's address and ZIP code=address1+address2+city+state+CountryCode+zip|" &
                "1 Wages, tips, other compensation=$SumWages|2 Federal income tax withheld=$SumFedIncomeTWH|3 Social security wages=$SumSSWages|4 Social security tax withheld=$SumSSTWH|5 Medicare wages and tips=$SumMedicareWagesTips|6 Medicare tax withheld=$SumMedicareTWH|7 Social security tips=$SumSSTips|8 Allocated tips=$SumAllocatedTips|10 Dependent care benefits=$SumDependentCareBenefits|11 Nonqualified plans=$SumNonqualifiedPlans|12a Deferred compensation=$SumCodeAmt|16 State wages, tips, etc.=$SumStateWages|17 State income tax=$SumStateIncome|18 Local wages, tips, etc.=$SumLocalWages|19 Local income tax=$SumLocalincome|" &
                "Employer's contact person=contactname|Employer's telephone number=Phone|Employer's fax number=EmployerFaxNum|Employer's email address=CompContactEmail"}}

        ''' <summary>
        ''' The form type of Forms (a key of Layouts).
        ''' </summary>
        Public Property FormType As String = String.Empty
        ''' <summary>
        ''' The printable forms of the payer, one row each, with the list text in ItemText.
        ''' </summary>
        Public Property Forms As New DataTable

        ''' <summary>
        ''' The copies a form type prints; none for the transmittals and the ACA forms.
        ''' </summary>
        Public Shared Function Copies(ByVal formType As String) As String()
            ' The match is an exact, case-sensitive comparison against this array. These six types
            ' print a single page with no copy labels, so callers get an empty array.
            If {"1094-B", "1094-C", "1095-B", "1095-C", "1096", "W-3"}.Contains(formType) Then Return {}
            ' This is an ordinal prefix test, so every form type whose key begins with "W-2" takes
            ' this six-copy list, in this order.
            If formType.StartsWith("W-2", StringComparison.Ordinal) Then Return {"Copy A", "Copy 1", "Copy B", "Copy C", "Copy 2", "Copy D"}
            ' Every other type, the 1098, 1099, 3921/3922 and 5498 families, falls through to
            ' these five copies.
            Return {"Copy A", "Copy 1", "Copy B", "Copy 2", "Copy C"}
        End Function

        ''' <summary>
        ''' Loads the payer's forms of formType into Forms: the 1096 of each form of forms1096 the payer
        ''' has (Get1096DataForPrint), the W-3 (GetW3DataForPrint), the 1094-B transmittal, or the
        ''' rows of the form's view. TaxIds come decrypted.
        ''' </summary>
        Public Function LoadForms(ByVal formType As String, ByVal filerId As Integer, ByVal forms1096 As IEnumerable(Of String)) As DataTable
            ' FormType is set before anything is loaded because Boxes later looks up
            ' Layouts(FormType) for rows of this table. Boxes is therefore only valid after
            ' LoadForms has run with a key of Layouts.
            Me.FormType = formType
            Dim result As DataTable
            ' The 1096 is the only type built from several queries: one summary per form type the
            ' payer files. The other types come from a single query.
            If formType = "1096" Then
                result = New DataTable
                ' If forms1096 is empty, result stays a table with no columns and no rows. The
                ' ItemText column is still added below, and the row loop does nothing.
                For Each form In forms1096
                    ' Each form name is looked up in QueryBuilder.FormTableNames to choose the
                    ' table that is summarised for this payer.
                    Dim table = GetTable(QueryBuilder.Get1096DataForPrint(filerId, QueryBuilder.FormTableNames(form), 0, 2), Nothing)
                    ' FormName must be added before the schema copy on the next line. That way the
                    ' first table's columns, and therefore result, include it, and each copied row
                    ' can carry its form.
                    table.Columns.Add("FormName")
                    ' A sum's column type follows its values (integer or real), so the rows are copied
                    ' into columns that take any type rather than merged.
                    If result.Columns.Count = 0 Then result.Columns.AddRange(table.Columns.Cast(Of DataColumn).Select(Function(c) New DataColumn(c.ColumnName, GetType(Object))).ToArray())
                    For Each row As DataRow In table.Rows
                        ' The value is set on the source row before ItemArray is taken, so the
                        ' copy placed in result carries the form name. ItemText can then read it
                        ' as "1096 for 1099-MISC".
                        row("FormName") = form
                        result.Rows.Add(row.ItemArray)
                    Next
                Next
            ElseIf formType = "W-3" Then
                ' The W-3 row holds the payer's W-2 totals. It is loaded by the same query the
                ' Totals Report uses for W-2, called here with two empty string arguments.
                result = GetTable(QueryBuilder.GetW3DataForPrint(filerId, String.Empty, String.Empty), Nothing)
            ElseIf formType = "1094-B" Then
                ' The 1094-B summary comes from the 1095-B view model instead of a query here. Its
                ' columns must still match the 1094-B layout names, such as TotalFormCount.
                result = IrsForm1095BVM.Get1094BSummary(filerId)
            Else
                ' All other types read the form's print view, filtered by the @FilerId parameter,
                ' giving one row per form of this payer.
                result = GetTable(QueryBuilder.GetFormsForPrint(formType), {New SQLiteParameter("@FilerId", filerId)})
            End If
            ' ItemText is added after loading, for every type, so the list shown to the user can
            ' bind to one column name whatever query filled the table.
            result.Columns.Add("ItemText")
            For Each row As DataRow In result.Rows
                ' Only the TIN columns present in this table are decrypted; AddressOf
                ' Columns.Contains acts as the filter. The plain values overwrite the stored ones
                ' in Forms, so both Boxes and ItemText print readable TINs.
                For Each column In {"FEDERALID", "R_SSN", "TaxId"}.Where(AddressOf result.Columns.Contains)
                    row(column) = DataEncryption.Decrypt(row(column).ToString())
                Next
                ' Rows that have a recipient TIN are listed as "TIN-name (client id)". ColumnsText
                ' skips absent columns and empty values, so a row with R_FNAME "Ann", R_LNAME
                ' "Lee", an empty R_NAME2 and ClientId 42 reads "<tin>-Ann Lee (42)". This works
                ' whichever of ID_CLIENT or ClientId the view has.
                If result.Columns.Contains("R_SSN") Then
                    row("ItemText") = ColumnsText(row, "R_SSN") & "-" & ColumnsText(row, "R_FNAME R_LNAME R_NAME2") & " (" & ColumnsText(row, "ID_CLIENT ClientId") & ")"
                ElseIf formType = "1096" Then
                    row("ItemText") = "1096 for " & ColumnsText(row, "FormName")
                Else
                    ' Other single-payer rows, the W-3 and 1094 transmittals, use the payer name:
                    ' the W-3 query supplies name1, the others P_NAME.
                    row("ItemText") = formType & " - " & ColumnsText(row, "name1 P_NAME")
                End If
            Next
            ' Forms is replaced, not merged, so a second LoadForms call discards the previous form
            ' type's rows along with its FormType.
            Forms = result
            Return result
        End Function

        ''' <summary>
        ''' The boxes of a form row of Forms in print order: label, value and whether it spans the page.
        ''' </summary>
        Public Function Boxes(ByVal row As DataRow) As List(Of (Label As String, Value As String, Wide As Boolean))
            Dim result As New List(Of (Label As String, Value As String, Wide As Boolean))
            ' This needs FormType to be a key of Layouts, because the Dictionary indexer throws
            ' KeyNotFoundException otherwise, for example for the initial empty FormType. Boxes
            ' come back in layout order, which is the print order.
            For Each box In Layouts(FormType).Split("|"c)
                ' Every box must contain "=", since parts(1) is read. Only the first "=" separates
                ' label from columns, so a label must not contain one.
                Dim parts = box.Split("="c)
                ' Column tokens may carry a leading "$" for an amount or a trailing "*" for a
                ' prefix, so they are only decoded later, in ColumnsText.
                Dim columns = parts(1).Split("+"c)
                ' AndAlso binds tighter than OrElse. A box is kept if any token, with "$" trimmed,
                ' is a column of the row's table, or if a "*" token matches the start of any
                ' column name. For example, the 1099-DIV State boxes are dropped when the view has
                ' neither State1 nor State2.
                If Not columns.Any(Function(c) row.Table.Columns.Contains(c.TrimStart("$"c)) OrElse
                                       c.EndsWith("*") AndAlso row.Table.Columns.Cast(Of DataColumn).Any(Function(d) d.ColumnName.StartsWith(c.TrimEnd("*"c), StringComparison.Ordinal))) Then
                    ' The test only checks that columns exist, not their values. A box whose
                    ' columns exist but are all empty is still listed, with an empty value, so the
                    ' form shows the box blank.
                    Continue For
                End If
                ' The label loses its "*" while the Wide flag is read from the raw label. The "+"
                ' list is rejoined with spaces for ColumnsText. For example, "*Street address
                ' (including apt. no.)=RecAddress1+RecAddress2" with values "12 Main St" and "Apt
                ' 4" yields ("Street address (including apt. no.)", "12 Main St Apt 4", True).
                result.Add((parts(0).TrimStart("*"c), ColumnsText(row, String.Join(" ", columns)), parts(0).StartsWith("*")))
            Next
            Return result
        End Function

        ''' <summary>
        ''' The printed text of the space-separated columns of a row (see Layouts), joined with spaces.
        ''' </summary>
        Private Shared Function ColumnsText(ByVal row As DataRow, ByVal columns As String) As String
            ' LoadForms and Boxes both pass space-separated column lists, so column names must not
            ' contain spaces.
            Dim texts As New List(Of String)
            For Each column In columns.Split(" "c)
                ' A prefix token expands to every column whose name starts with it, in table
                ' column order. Each is printed by its name after the prefix. For example, "Is23*"
                ' with Is23Jan True and Is23Feb False gives just "Jan". "Coverage*" with
                ' CoverageAll "1A" gives "All 1A".
                If column.EndsWith("*") Then
                    Dim prefix = column.TrimEnd("*"c)
                    For Each flag In row.Table.Columns.Cast(Of DataColumn).Where(Function(d) d.ColumnName.StartsWith(prefix, StringComparison.Ordinal))
                        Dim text = PrintText(row(flag))
                        ' A checked box's "X" is dropped so only the suffix prints. Other
                        ' non-empty values follow the suffix after a space, and empty values add
                        ' nothing.
                        If text <> String.Empty Then texts.Add(flag.ColumnName.Substring(prefix.Length) & If(text = "X", String.Empty, " " & text))
                    Next
                ElseIf column.StartsWith("$") Then
                    ' The "$" column is read without a Contains test, so every "$" column named in
                    ' a layout must exist in the data. It is formatted with the True flag of
                    ' FormatNumber, whereas PrintText passes False.
                    texts.Add(ValidationList.FormatNumber(row(column.Substring(1)), True))
                ElseIf row.Table.Columns.Contains(column) Then
                    ' Absent plain columns are skipped quietly. This is what lets one layout serve
                    ' views that differ in their columns, such as the ID_CLIENT or ClientId choice
                    ' in ItemText.
                    texts.Add(PrintText(row(column)))
                End If
            Next
            ' Empty texts are removed before joining, so blank columns leave no double spaces, and
            ' a box whose values are all blank yields an empty string.
            Return String.Join(" ", texts.Where(Function(t) t <> String.Empty))
        End Function

        ''' <summary>
        ''' A stored value as a form prints it: "X" for a checked box, amounts with two decimals (blank
        ''' when 0), other values trimmed.
        ''' </summary>
        Private Shared Function PrintText(ByVal value As Object) As String
            ' Stored check boxes arrive as Boolean values and map to "X" or nothing. DBNull is not
            ' Boolean and falls through to the last line, where Convert.ToString gives an empty
            ' string.
            If TypeOf value Is Boolean Then Return If(CBool(value), "X", String.Empty)
            ' Only floating and decimal values are formatted as amounts. Integer columns, which
            ' SQLite returns as Int64, fall through and print as plain digits.
            If TypeOf value Is Decimal OrElse TypeOf value Is Double OrElse TypeOf value Is Single Then Return ValidationList.FormatNumber(value, False)
            ' The invariant culture keeps dates and numbers the same on every machine, and Trim
            ' removes the padding some stored text carries.
            Return Convert.ToString(value, CultureInfo.InvariantCulture).Trim()
        End Function

    End Class

End Namespace
