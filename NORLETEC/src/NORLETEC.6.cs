/*
 * Declares the integer-backed enumerations of this namespace. They cover status and type codes for
 * bank register entries and bank settings, and rule and question identifiers for benefits and
 * calculations. They also include numbered field and filter-property selectors for calculation
 * batches, calculations, tax tables and rates, check detail items, checklist actions and
 * compensation schedules. Each enum carries a fixed Guid attribute so its type identity stays
 * stable when exposed through COM interop, and every member has an explicit value. Every enum here
 * starts at 1, so the zero that C# gives an uninitialized enum variable matches no named member.
 */
namespace NORLETEC {
    /// <summary>
    /// Fixes the COM type identity of the post-status enum; changing this GUID string makes it a
    /// different type to any COM consumer built against the old one, even if the members stay the
    /// same.
    /// </summary>
    [System.Runtime.InteropServices.Guid("4a71eb4a-8d93-4ca4-bf2f-4d40c4c0d75a")]
    public enum EPYBankRegisterSettingsPostStatus {
        /// <summary>
        /// Starting at 1 means default(EPYBankRegisterSettingsPostStatus) is 0, which
        /// Enum.IsDefined reports as undefined; a freshly created field or array element of this
        /// type therefore holds none of the three states.
        /// </summary>
        EPYBankRegisterPS_NotYetPosted = 1,
        EPYBankRegisterPS_Posted = 2,
        /// <summary>
        /// DoNotPost is a third, separate state rather than a flag; the values are plain sequential
        /// integers (1, 2, 3), so OR-ing them together produces another number, not a set of
        /// states.
        /// </summary>
        EPYBankRegisterPS_DoNotPost = 3,
    }
    
    /// <summary>
    /// Gives the register-entry status enum its own fixed COM identity, independent of the
    /// post-status enum declared just above.
    /// </summary>
    [System.Runtime.InteropServices.Guid("a9820249-c9fd-44ae-871f-9a2b9a9aac9c")]
    public enum EPYBankRegisterSettingsStatus {
        /// <summary>
        /// Values run 1 through 4 in declared order, so a cast such as
        /// (EPYBankRegisterSettingsStatus)3 yields EPYBankRegisterStatus_Reconciled; renumbering
        /// any member changes what previously stored integers decode to.
        /// </summary>
        EPYBankRegisterStatus_Outstanding = 1,
        EPYBankRegisterStatus_Clear = 2,
        EPYBankRegisterStatus_Reconciled = 3,
        /// <summary>
        /// Voided is the highest value, so a range check of 1 to 4 covers every named status; a
        /// cast from 5 or above succeeds without error but names nothing.
        /// </summary>
        EPYBankRegisterStatus_Voided = 4,
    }
    
    [System.Runtime.InteropServices.Guid("ff88fac0-faf8-4f29-aa54-d53f01048a3f")]
    public enum EPYBankRegisterSettingsType {
        /// <summary>
        /// Three entry kinds numbered 1, 2 and 3; the member prefix EPYBankRegisterType_ differs
        /// from the enum name, so searches for uses should look for that prefix as well as the type
        /// name.
        /// </summary>
        EPYBankRegisterType_Computer_Check = 1,
        EPYBankRegisterType_EFT_Check = 2,
        EPYBankRegisterType_Manual_Check = 3,
    }
    
    [System.Runtime.InteropServices.Guid("450a208e-3f82-4a62-b3bd-db02ee77a844")]
    public enum EPYBankSettingsEFTStatus {
        /// <summary>
        /// EFT, PreNote and Inactive are mutually exclusive values 1 to 3, not combinable flags; 0
        /// again means no named status.
        /// </summary>
        EPYBankEFTStatus_EFT = 1,
        EPYBankEFTStatus_PreNote = 2,
        EPYBankEFTStatus_Inactive = 3,
    }
    
    [System.Runtime.InteropServices.Guid("8ecd6b9d-ab56-4da4-af58-ac3c469db7bc")]
    public enum EPYBankSettingsType {
        /// <summary>
        /// Checking, Savings and Other take 1, 2 and 3; Other is an ordinary member, not a
        /// catch-all, so a value of 4 or more still matches nothing.
        /// </summary>
        EPYBankType_Checking = 1,
        EPYBankType_Savings = 2,
        EPYBankType_Other = 3,
    }
    
    [System.Runtime.InteropServices.Guid("1ce62c1c-0b96-4ebe-befc-f7e7d561ae46")]
    public enum EPYBenefitDeletionRule {
        /// <summary>
        /// The only member, so any value other than 1 in this enum is unnamed; a new deletion rule
        /// must take a fresh number so that 1 keeps its current meaning.
        /// </summary>
        PY7Benefit_deleterul_HasRecords = 1,
    }
    
    [System.Runtime.InteropServices.Guid("f6cfb794-66af-4f2a-9b6e-9eabb3e36017")]
    public enum EPYBenefitWarningRules {
        /// <summary>
        /// Single-member enum like the deletion rule above it; being separate types, a warning rule
        /// and a deletion rule that share the value 1 cannot be compared without a cast.
        /// </summary>
        PYBenefitWarningRules_warning_InvalidCombinations = 1,
    }
    
    [System.Runtime.InteropServices.Guid("46723ae9-052f-4810-8d9f-948053c0073a")]
    public enum EPYCALCBATCHChildren {
        /// <summary>
        /// Two child identifiers at 1 and 2; any code that switches over them has only these two
        /// named cases plus unnamed integers.
        /// </summary>
        PYCALCBATCH_child_Calculations = 1,
        PYCALCBATCH_child_IncludedTimeBatches = 2,
    }
    
    [System.Runtime.InteropServices.Guid("f8aac619-a701-4b41-8548-3c6226312328")]
    public enum EPYCALCBATCHFields {
        /// <summary>
        /// Field selectors are numbered 1 to 25 with no gaps; because each value is written out, a
        /// new field must be given an unused number by hand, since C# silently allows two names to
        /// share one value.
        /// </summary>
        PYCALCBATCH_fld_PY7CALCBATCHID = 1,
        PYCALCBATCH_fld_BATCHNUMBER = 2,
        PYCALCBATCH_fld_DESCRIPTION = 3,
        PYCALCBATCH_fld_PAYDATE = 4,
        PYCALCBATCH_fld_PERIODRANGESTARTDATE = 5,
        PYCALCBATCH_fld_PERIODRANGEENDDATE = 6,
        PYCALCBATCH_fld_EXCEPTIONQUERY = 7,
        PYCALCBATCH_fld_EMPLOYEEFILTERIDS = 8,
        PYCALCBATCH_fld_STATUSFILTERIDS = 9,
        PYCALCBATCH_fld_DEPARTMENTFILTERIDS = 10,
        PYCALCBATCH_fld_POSITIONFILTERIDS = 11,
        PYCALCBATCH_fld_ATTRIBUTEFILTERIDS = 12,
        PYCALCBATCH_fld_DEFAULTSCHEDULEFILTERIDS = 13,
        PYCALCBATCH_fld_FREQUENCYFILTERIDS = 14,
        PYCALCBATCH_fld_PAYTYPEFILTERIDS = 15,
        PYCALCBATCH_fld_DEDUCTIONFILTERIDS = 16,
        PYCALCBATCH_fld_BENEFITSFILTERIDS = 17,
        PYCALCBATCH_fld_TIMEFILTERIDS = 18,
        PYCALCBATCH_fld_ADDEDBYID = 19,
        PYCALCBATCH_fld_DATEADDED = 20,
        PYCALCBATCH_fld_LASTCHANGEDBYID = 21,
        PYCALCBATCH_fld_DATECHANGED = 22,
        PYCALCBATCH_fld_PY7GENERALINFOID = 23,
        PYCALCBATCH_fld_CALCULATED = 24,
        PYCALCBATCH_fld_EMPLOYEESINCLUDED = 25,
    }
    
    [System.Runtime.InteropServices.Guid("8b8a6e05-3c88-452f-a2d4-babd1dc1fb32")]
    public enum EPYCALCBATCHFilterProperties {
        /// <summary>
        /// The first member keeps its numeric-looking name PYCALCBATCH_FilterProp_1 at value 1;
        /// CalcType follows at 2.
        /// </summary>
        PYCALCBATCH_FilterProp_1 = 1,
        PYCALCBATCH_FilterProp_CalcType = 2,
    }
    
    [System.Runtime.InteropServices.Guid("9f29617a-2bff-4525-9b2b-cde19d4ae25e")]
    public enum EPYCALCINFOFields {
        /// <summary>
        /// Twenty-six selectors numbered 1 to 26 without gaps, so the largest value equals the
        /// member count.
        /// </summary>
        PYCALCINFO_fld_PY7CALCINFOID = 1,
        PYCALCINFO_fld_PY7CALCULATIONSID = 2,
        PYCALCINFO_fld_PAYFREQUENCY = 3,
        PYCALCINFO_fld_NUMPERIODS = 4,
        PYCALCINFO_fld_HOURSWORKED = 5,
        PYCALCINFO_fld_WEEKSWORKED = 6,
        PYCALCINFO_fld_DAYSWORKED = 7,
        PYCALCINFO_fld_PAYSTUBCOMMENT = 8,
        PYCALCINFO_fld_FEDERALTAX = 9,
        PYCALCINFO_fld_FEDSTATUS = 10,
        PYCALCINFO_fld_NUMFEDERALEXEMPTIONS = 11,
        PYCALCINFO_fld_FEDWHADJUSTMENT = 12,
        PYCALCINFO_fld_SOCSECTAX = 13,
        PYCALCINFO_fld_MEDICARE = 14,
        PYCALCINFO_fld_FUTA = 15,
        PYCALCINFO_fld_ADVANCEEIC = 16,
        PYCALCINFO_fld_BOTHFILINGEIC = 17,
        PYCALCINFO_fld_LABORSTATE = 18,
        PYCALCINFO_fld_SUTA = 19,
        PYCALCINFO_fld_SDI = 20,
        PYCALCINFO_fld_MDRESIDENT = 21,
        PYCALCINFO_fld_MDEXEMPTIONS = 22,
        PYCALCINFO_fld_INSURE = 23,
        PYCALCINFO_fld_INSURANCETAX = 24,
        PYCALCINFO_fld_PY7INSURANCECODESID = 25,
        PYCALCINFO_fld_MSCINSURANCETAX = 26,
    }
    
    [System.Runtime.InteropServices.Guid("fc54e0bf-31fc-44e8-a7e3-c5dfa0349f4d")]
    public enum EPYCALCLOCALTAXFields {
        /// <summary>
        /// Thirty-two selectors numbered 1 to 32; the same tax concepts appear under different
        /// names and numbers in the state-tax enums, so a value from one enum cannot be reused in
        /// another.
        /// </summary>
        PYCALCLOCALTAX_fld_PY7CALCLOCALTAXID = 1,
        PYCALCLOCALTAX_fld_PY7CALCULATIONSID = 2,
        PYCALCLOCALTAX_fld_STATE = 3,
        PYCALCLOCALTAX_fld_PY7LOCALTAXID = 4,
        PYCALCLOCALTAX_fld_LOCALTAX = 5,
        PYCALCLOCALTAX_fld_NUMEXEMPTIONS = 6,
        PYCALCLOCALTAX_fld_WITHHOLDINGADJUSTMENT = 7,
        PYCALCLOCALTAX_fld_RESIDENT = 8,
        PYCALCLOCALTAX_fld_TAXOVERRIDE = 9,
        PYCALCLOCALTAX_fld_TAXVARIESBASEDONSTATUS = 10,
        PYCALCLOCALTAX_fld_TAXVARIESBASEDONRESIDENCE = 11,
        PYCALCLOCALTAX_fld_HASSUPPLEMENTALRATE = 12,
        PYCALCLOCALTAX_fld_SUPPRATE = 13,
        PYCALCLOCALTAX_fld_EMPLOYERRATE = 14,
        PYCALCLOCALTAX_fld_EMPLOYERAMTPERHOURS = 15,
        PYCALCLOCALTAX_fld_STANDARDDEDUCTION = 16,
        PYCALCLOCALTAX_fld_AMOUNTPEREXEMPTION = 17,
        PYCALCLOCALTAX_fld_WAGEOVER = 18,
        PYCALCLOCALTAX_fld_TAXRATE = 19,
        PYCALCLOCALTAX_fld_RATETYPE = 20,
        PYCALCLOCALTAX_fld_EMPLOYEETAXTYPE = 21,
        PYCALCLOCALTAX_fld_NONRESIDENTTAXTYPE = 22,
        PYCALCLOCALTAX_fld_EMPLOYERTAXTYPE = 23,
        PYCALCLOCALTAX_fld_SEQUENCE = 24,
        PYCALCLOCALTAX_fld_PYWHSTATUSID = 25,
        PYCALCLOCALTAX_fld_NONRESIDENTSUPPRATE = 26,
        PYCALCLOCALTAX_fld_DESCRIPTION = 27,
        /// <summary>
        /// Spelled DEPENDANT here, while EPYCALCSTATETAXFields uses DEPENDENT; each member has to
        /// be referenced with its own spelling because C# identifiers are exact.
        /// </summary>
        PYCALCLOCALTAX_fld_AMOUNTPERDEPENDANT = 28,
        PYCALCLOCALTAX_fld_NUMDEPENDANTS = 29,
        PYCALCLOCALTAX_fld_INCLUDEINBOX14 = 30,
        PYCALCLOCALTAX_fld_EMPLOYEEBASEMONTHLY = 31,
        PYCALCLOCALTAX_fld_EMPLOYERBASEMONTHLY = 32,
    }
    
    [System.Runtime.InteropServices.Guid("f892373e-4448-4a5b-9c1f-6b3356501639")]
    public enum EPYCALCLOCALTAXRATEFields {
        /// <summary>
        /// Twelve selectors numbered 1 to 12; WAGEOVER is 4 here but 18 in EPYCALCLOCALTAXFields,
        /// which shows why each enum's numbers only mean something within that enum.
        /// </summary>
        PYCALCLOCALTAXRATE_fld_PY7CALCLOCALTAXRATESID = 1,
        PYCALCLOCALTAXRATE_fld_PY7CALCLOCALTAXID = 2,
        PYCALCLOCALTAXRATE_fld_PY7WHSTATUSID = 3,
        PYCALCLOCALTAXRATE_fld_WAGEOVER = 4,
        PYCALCLOCALTAXRATE_fld_TAXRATE = 5,
        PYCALCLOCALTAXRATE_fld_AMOUNT = 6,
        PYCALCLOCALTAXRATE_fld_RATETYPE = 7,
        PYCALCLOCALTAXRATE_fld_PY7LOCALTAXID = 8,
        PYCALCLOCALTAXRATE_fld_EXCLUSION = 9,
        PYCALCLOCALTAXRATE_fld_RESIDENCY = 10,
        PYCALCLOCALTAXRATE_fld_PERCENTOF = 11,
        PYCALCLOCALTAXRATE_fld_SEQUENCE = 12,
    }
    
    [System.Runtime.InteropServices.Guid("8bfc9ff2-9689-4803-89a2-1000c1947533")]
    public enum EPYCALCSTATETAXFields {
        /// <summary>
        /// The largest enum in this namespace, with forty-five selectors numbered 1 to 45 and no
        /// gaps.
        /// </summary>
        PYCALCSTATETAX_fld_PY7CALCSTATETAXID = 1,
        PYCALCSTATETAX_fld_PY7CALCULATIONSID = 2,
        PYCALCSTATETAX_fld_STATE = 3,
        PYCALCSTATETAX_fld_SUPPRATE = 4,
        PYCALCSTATETAX_fld_DAILYANNUALIZATIONFACTOR = 5,
        PYCALCSTATETAX_fld_ALLOWANCEPEREXEMPTION = 6,
        PYCALCSTATETAX_fld_EXPERIENCEMODFACTOR = 7,
        PYCALCSTATETAX_fld_STANDARDDEDUCTION = 8,
        PYCALCSTATETAX_fld_ALLOWANCEPERDEPENDENT = 9,
        PYCALCSTATETAX_fld_DEDUCTIONPERADDITIONAL = 10,
        PYCALCSTATETAX_fld_DEDUCTIONRATE = 11,
        PYCALCSTATETAX_fld_DEDUCTIONMAX = 12,
        PYCALCSTATETAX_fld_DEDUCTIONMIN = 13,
        PYCALCSTATETAX_fld_LOWINCOMEEXEMPTION = 14,
        PYCALCSTATETAX_fld_SALARYUPTO = 15,
        PYCALCSTATETAX_fld_DECREASEBY = 16,
        PYCALCSTATETAX_fld_FORINCREASEOF = 17,
        PYCALCSTATETAX_fld_TAXCREDIT = 18,
        PYCALCSTATETAX_fld_TAXCREDITPERADDITIONAL = 19,
        PYCALCSTATETAX_fld_ALLOWANCEPERBLINDAGE = 20,
        PYCALCSTATETAX_fld_DEMULTIPLIER = 21,
        PYCALCSTATETAX_fld_PERSONALEXEMPTION = 22,
        PYCALCSTATETAX_fld_EMPLOYEESUTARATE = 23,
        PYCALCSTATETAX_fld_EMPLOYEESUTALIMIT = 24,
        PYCALCSTATETAX_fld_EMPLOYERSUTARATE = 25,
        PYCALCSTATETAX_fld_EMPLOYERSUTALIMIT = 26,
        PYCALCSTATETAX_fld_EMPLOYEESDIRATE = 27,
        PYCALCSTATETAX_fld_EMPLOYEESDILIMIT = 28,
        PYCALCSTATETAX_fld_EMPLOYERSDIRATE = 29,
        PYCALCSTATETAX_fld_EMPLOYERSDILIMIT = 30,
        /// <summary>
        /// ROUNDTAX sits at 31 between the SDI limits and the exemption fields, so the numbering
        /// follows declaration order rather than grouping related members.
        /// </summary>
        PYCALCSTATETAX_fld_ROUNDTAX = 31,
        PYCALCSTATETAX_fld_FIRSTEXEMPTION = 32,
        PYCALCSTATETAX_fld_SECONDEXEMPTION = 33,
        PYCALCSTATETAX_fld_EMPLOYEESIIRATE = 34,
        PYCALCSTATETAX_fld_EMPLOYERSIIRATE = 35,
        PYCALCSTATETAX_fld_SIIWAGELIMIT = 36,
        PYCALCSTATETAX_fld_STATETAXDESC = 37,
        PYCALCSTATETAX_fld_SUTATAXDESC = 38,
        PYCALCSTATETAX_fld_SDIDESC = 39,
        PYCALCSTATETAX_fld_STATEINSURANCEDESC = 40,
        PYCALCSTATETAX_fld_SDIAMOUNTPERWEEK = 41,
        PYCALCSTATETAX_fld_NOWITHHOLDINGBELOW = 42,
        PYCALCSTATETAX_fld_EMPLOYEEFLIRATE = 43,
        PYCALCSTATETAX_fld_EMPLOYEEFLILIMIT = 44,
        PYCALCSTATETAX_fld_FLITAXDESC = 45,
    }
    
    [System.Runtime.InteropServices.Guid("e98131df-4776-4867-99a2-e3f8f934ef16")]
    public enum EPYCALCSTATETAXINFOFields {
        /// <summary>
        /// Thirteen selectors numbered 1 to 13; NUMBERBLINDAGEEXEMPTIONS comes last at 13, apart
        /// from BLINDEXEMPTIONS at 8.
        /// </summary>
        PYCALCSTATETAXINFO_fld_PY7CALCSTATETAXINFOID = 1,
        PYCALCSTATETAXINFO_fld_PY7CALCINFOID = 2,
        PYCALCSTATETAXINFO_fld_TAXSTATE = 3,
        PYCALCSTATETAXINFO_fld_STATETAXSTATUS = 4,
        PYCALCSTATETAXINFO_fld_PY7WHSTATUSID = 5,
        PYCALCSTATETAXINFO_fld_FAMILYWHSTATUS = 6,
        PYCALCSTATETAXINFO_fld_NUMBEROFEXEMPTIONS = 7,
        PYCALCSTATETAXINFO_fld_BLINDEXEMPTIONS = 8,
        PYCALCSTATETAXINFO_fld_NUMBEROFDEPENDENTS = 9,
        PYCALCSTATETAXINFO_fld_STANDARDALLOWANCE = 10,
        PYCALCSTATETAXINFO_fld_ADDITIONALALLOWANCE = 11,
        PYCALCSTATETAXINFO_fld_WITHHOLDINGADJUSTMENT = 12,
        PYCALCSTATETAXINFO_fld_NUMBERBLINDAGEEXEMPTIONS = 13,
    }
    
    [System.Runtime.InteropServices.Guid("d134fe0b-a526-4dfb-a75a-eb0cf172e2d5")]
    public enum EPYCALCSTATETAXRATESFields {
        /// <summary>
        /// Thirteen selectors numbered 1 to 13, matching the count of the info enum above by
        /// coincidence of layout only; the two share no values by meaning.
        /// </summary>
        PYCALCSTATETAXRATES_fld_PY7CALCSTATETAXRATESID = 1,
        PYCALCSTATETAXRATES_fld_PY7CALCSTATETAXID = 2,
        PYCALCSTATETAXRATES_fld_PYWHSTATUSID = 3,
        PYCALCSTATETAXRATES_fld_WAGEOVER = 4,
        PYCALCSTATETAXRATES_fld_TAXRATE = 5,
        PYCALCSTATETAXRATES_fld_USEPERCENTAGEOFFEDTAX = 6,
        PYCALCSTATETAXRATES_fld_TAXCREDIT = 7,
        PYCALCSTATETAXRATES_fld_SEQUENCE = 8,
        PYCALCSTATETAXRATES_fld_TAXRATEBELOW = 9,
        PYCALCSTATETAXRATES_fld_BEGINWHENWAGESREACH = 10,
        PYCALCSTATETAXRATES_fld_STOPWHENWAGESREACH = 11,
        PYCALCSTATETAXRATES_fld_ISEXEMPTION = 12,
        PYCALCSTATETAXRATES_fld_EXEMPTION = 13,
    }
    
    [System.Runtime.InteropServices.Guid("add3f5f0-b0d2-4733-847e-1adcc3fdb234")]
    public enum EPYCALCTAXRATESFields {
        /// <summary>
        /// Six selectors, 1 to 6; SEQUENCE is the last member here, as it also is in
        /// EPYCALCLOCALTAXRATEFields at 12.
        /// </summary>
        PYCALCTAXRATES_fld_PY7CALCTAXRATESID = 1,
        PYCALCTAXRATES_fld_PY7CALCTAXTABLESID = 2,
        PYCALCTAXRATES_fld_WAGEOVER = 3,
        PYCALCTAXRATES_fld_RATE = 4,
        PYCALCTAXRATES_fld_FEDWHSTATUS = 5,
        PYCALCTAXRATES_fld_SEQUENCE = 6,
    }
    
    [System.Runtime.InteropServices.Guid("460e13a0-2685-41b2-a79d-c32b3b7261a1")]
    public enum EPYCALCTAXTABLESFields {
        /// <summary>
        /// Fifty selectors numbered 1 to 50 without gaps.
        /// </summary>
        PYCALCTAXTABLES_fld_PY7CALCTAXTABLESID = 1,
        PYCALCTAXTABLES_fld_PY7CALCULATIONSID = 2,
        PYCALCTAXTABLES_fld_FEDRATE = 3,
        PYCALCTAXTABLES_fld_FEDSUPPRATE = 4,
        PYCALCTAXTABLES_fld_DAILYANNUALIZATIONFACTOR = 5,
        PYCALCTAXTABLES_fld_DEDUCTIONPEREXEMPTION = 6,
        PYCALCTAXTABLES_fld_SOCSECRATE = 7,
        PYCALCTAXTABLES_fld_SOCSECLIMIT = 8,
        PYCALCTAXTABLES_fld_MEDICARERATE = 9,
        PYCALCTAXTABLES_fld_FUTARATE = 10,
        PYCALCTAXTABLES_fld_FUTALIMIT = 11,
        PYCALCTAXTABLES_fld_EICWAGERATE = 12,
        PYCALCTAXTABLES_fld_SUTARATE = 13,
        PYCALCTAXTABLES_fld_SUTALIMIT = 14,
        PYCALCTAXTABLES_fld_SUTAEMPLOYEERATE = 15,
        PYCALCTAXTABLES_fld_SUTAEMPLOYEELIMIT = 16,
        PYCALCTAXTABLES_fld_SDIRATE = 17,
        PYCALCTAXTABLES_fld_SDILIMIT = 18,
        PYCALCTAXTABLES_fld_SDIEMPLOYERRATE = 19,
        PYCALCTAXTABLES_fld_SDIEMPLOYERLIMIT = 20,
        PYCALCTAXTABLES_fld_INSRATE = 21,
        PYCALCTAXTABLES_fld_INSWAGELIMIT = 22,
        PYCALCTAXTABLES_fld_INSEMPLOYEERATE = 23,
        PYCALCTAXTABLES_fld_INSEMPLOYEELIMIT = 24,
        /// <summary>
        /// The married, single and married-not-separate groups each take seven consecutive values:
        /// 25 to 31, 32 to 38 and 44 to 50. The five description fields at 39 to 43 fall between
        /// the second and third groups.
        /// </summary>
        PYCALCTAXTABLES_fld_EICMARRIEDWAGE0 = 25,
        PYCALCTAXTABLES_fld_EICMARRIEDWAGE1 = 26,
        PYCALCTAXTABLES_fld_EICMARRIEDWAGE2 = 27,
        PYCALCTAXTABLES_fld_EICMARRIEDWAGE1RATE = 28,
        PYCALCTAXTABLES_fld_EICMARRIEDWAGE2RATE = 29,
        PYCALCTAXTABLES_fld_EICMARRIEDWAGE3RATE = 30,
        PYCALCTAXTABLES_fld_EICMARRIEDSUBTRACTRATE = 31,
        PYCALCTAXTABLES_fld_EICSINGLEWAGE0 = 32,
        PYCALCTAXTABLES_fld_EICSINGLEWAGE1 = 33,
        PYCALCTAXTABLES_fld_EICSINGLEWAGE2 = 34,
        PYCALCTAXTABLES_fld_EICSINGLEWAGE1RATE = 35,
        PYCALCTAXTABLES_fld_EICSINGLEWAGE2RATE = 36,
        PYCALCTAXTABLES_fld_EICSINGLEWAGE3RATE = 37,
        PYCALCTAXTABLES_fld_EICSINGLESUBTRACTRATE = 38,
        PYCALCTAXTABLES_fld_FEDTAXDESC = 39,
        PYCALCTAXTABLES_fld_FUTATAXDESC = 40,
        PYCALCTAXTABLES_fld_SOCSECDESC = 41,
        PYCALCTAXTABLES_fld_MEDICAREDESC = 42,
        PYCALCTAXTABLES_fld_ADVANCEEICDESC = 43,
        /// <summary>
        /// The married-not-separate group starts at 44, after the descriptions, so code that relies
        /// on the groups being evenly spaced (25, 32, 39) would miss it.
        /// </summary>
        PYCALCTAXTABLES_fld_EICMARRIEDNOTSEPWAGE0 = 44,
        PYCALCTAXTABLES_fld_EICMARRIEDNOTSEPWAGE1 = 45,
        PYCALCTAXTABLES_fld_EICMARRIEDNOTSEPWAGE2 = 46,
        PYCALCTAXTABLES_fld_EICMARRIEDNOTSEPWAGE1RATE = 47,
        PYCALCTAXTABLES_fld_EICMARRIEDNOTSEPWAGE2RATE = 48,
        PYCALCTAXTABLES_fld_EICMARRIEDNOTSEPWAGE3RATE = 49,
        PYCALCTAXTABLES_fld_EICMARRIEDNOTSEPSUBTRACTRATE = 50,
    }
    
    [System.Runtime.InteropServices.Guid("bb8163c5-a939-433c-a1cc-f47e9c6d243d")]
    public enum EPYCALCULATIONSFields {
        /// <summary>
        /// Forty selectors numbered 1 to 40.
        /// </summary>
        PYCALCULATIONS_fld_PY7CALCULATIONSID = 1,
        PYCALCULATIONS_fld_PY7EMPLOYEESID = 2,
        PYCALCULATIONS_fld_CHECKS7ID = 3,
        PYCALCULATIONS_fld_PY7CALCBATCHID = 4,
        PYCALCULATIONS_fld_PERIODENDDATE = 5,
        PYCALCULATIONS_fld_CALCTYPE = 6,
        PYCALCULATIONS_fld_GROSSPAY = 7,
        PYCALCULATIONS_fld_NETPAY = 8,
        PYCALCULATIONS_fld_ADJFEDERALGROSS = 9,
        PYCALCULATIONS_fld_ADJFUTAGROSS = 10,
        PYCALCULATIONS_fld_ADJSOCSECGROSS = 11,
        PYCALCULATIONS_fld_ADJMEDICAREGROSS = 12,
        PYCALCULATIONS_fld_ADJSTATEGROSS = 13,
        PYCALCULATIONS_fld_ADJSUTAEMPLOYER = 14,
        PYCALCULATIONS_fld_ADJSUTAEMPLOYEE = 15,
        PYCALCULATIONS_fld_ADJSDIEMPLOYER = 16,
        PYCALCULATIONS_fld_ADJSDIEMPLOYEE = 17,
        PYCALCULATIONS_fld_ADJFEDSUPGROSS = 18,
        PYCALCULATIONS_fld_EICAMOUNT = 19,
        PYCALCULATIONS_fld_PAYMENTMETHOD = 20,
        PYCALCULATIONS_fld_EXCEPTIONQUERY = 21,
        PYCALCULATIONS_fld_ADDEDBYID = 22,
        PYCALCULATIONS_fld_DATEADDED = 23,
        PYCALCULATIONS_fld_LASTCHANGEDBYID = 24,
        PYCALCULATIONS_fld_DATECHANGED = 25,
        /// <summary>
        /// This member is spelled with mixed case as PYcalculationS_fld_PY7GENERALINFOID;
        /// references must match that casing exactly, and searches for the upper-case prefix will
        /// skip it.
        /// </summary>
        PYcalculationS_fld_PY7GENERALINFOID = 26,
        PYCALCULATIONS_fld_IMPORTID = 27,
        PYCALCULATIONS_fld_SEPARATEPAYMENT = 28,
        PYCALCULATIONS_fld_BANKSID = 29,
        PYCALCULATIONS_fld_INTERFUNDSETS7ID = 30,
        PYCALCULATIONS_fld_PAYDATE = 31,
        PYCALCULATIONS_fld_STATUS = 32,
        PYCALCULATIONS_fld_TAXES = 33,
        PYCALCULATIONS_fld_DEDUCTIONS = 34,
        PYCALCULATIONS_fld_EMPLOYERBENEFIT = 35,
        PYCALCULATIONS_fld_CHECKNUMBER = 36,
        PYCALCULATIONS_fld_SELECTEDFORPAYMENT = 37,
        PYCALCULATIONS_fld_ADJSTATESUPGROSS = 38,
        PYCALCULATIONS_fld_CALCULATED = 39,
        PYCALCULATIONS_fld_ADJFLIEMPLOYEE = 40,
    }
    
    [System.Runtime.InteropServices.Guid("e898d469-cb73-4e3d-95f0-0704bfe0a55b")]
    public enum EPYCALCULATIONSFilterProperties {
        /// <summary>
        /// Twelve filter properties numbered 1 to 12; these share numbers with the field selectors
        /// above but belong to a different enum type, so the two cannot be compared without a cast.
        /// </summary>
        PYCALCULATIONS_FilterProp_Emp = 1,
        PYCALCULATIONS_FilterProp_IncludeOnlyUnpaidCalcs = 2,
        PYCALCULATIONS_FilterProp_Department = 3,
        PYCALCULATIONS_FilterProp_Paytype = 4,
        PYCALCULATIONS_FilterProp_Taxes = 5,
        PYCALCULATIONS_FilterProp_PeriodEndDate = 6,
        PYCALCULATIONS_FilterProp_SelectedForPayment = 7,
        PYCALCULATIONS_FilterProp_IncludePayorPeriodEndDate = 8,
        PYCALCULATIONS_FilterProp_DateTypeIsRange = 9,
        PYCALCULATIONS_FilterProp_FilterDate = 10,
        PYCALCULATIONS_FilterProp_ExcludeUnpaidHistEntry = 11,
        PYCALCULATIONS_FilterProp_BanksID = 12,
    }
    
    [System.Runtime.InteropServices.Guid("e3a495ac-7672-4012-a6c8-ef22c4fc36da")]
    public enum EPYCALCULATIONSRules {
        /// <summary>
        /// Twelve rule identifiers, 1 to 12; the first nine begin with Double and run
        /// consecutively, followed by WorkComp, InsuranceTax and UHIC at 10 to 12.
        /// </summary>
        PYCALCULATIONS_rul_DoubleFedTax = 1,
        PYCALCULATIONS_rul_DoubleFUTA = 2,
        PYCALCULATIONS_rul_DoubleSocSec = 3,
        PYCALCULATIONS_rul_DoubleMed = 4,
        PYCALCULATIONS_rul_DoubleLocalTax = 5,
        PYCALCULATIONS_rul_DoubleSUTA = 6,
        PYCALCULATIONS_rul_DoubleSDI = 7,
        PYCALCULATIONS_rul_DoubleStateTax = 8,
        PYCALCULATIONS_rul_DoubleEIC = 9,
        PYCALCULATIONS_rul_WorkComp = 10,
        PYCALCULATIONS_rul_InsuranceTax = 11,
        PYCALCULATIONS_rul_UHIC = 12,
    }
    
    [System.Runtime.InteropServices.Guid("1fe0b8b0-6679-4bcd-be01-0f4f5c7c565a")]
    public enum EPYCCalculateRules {
        /// <summary>
        /// Two question identifiers at 1 and 2; the enum name has a double C while the member
        /// prefix reads PYCCalculateRules_Question_.
        /// </summary>
        PYCCalculateRules_Question_UpdateCompTypes = 1,
        PYCCalculateRules_Question_NoConfigSchedule = 2,
    }
    
    [System.Runtime.InteropServices.Guid("eb98884b-6f29-47fe-9cfd-55810bb0e815")]
    public enum EPYCCalculateSpecificRules {
        /// <summary>
        /// Shares the value 1 with PYCCalculateRules_Question_UpdateCompTypes in
        /// EPYCCalculateRules, but the two enums are distinct types, so equality between them needs
        /// an explicit cast to int.
        /// </summary>
        PYCCalculateRules_Specific_CancelCalculation = 1,
    }
    
    [System.Runtime.InteropServices.Guid("fe4dcc0f-0904-43d7-9116-83b6f791a265")]
    public enum EPYCHECKDETAILITEMFields {
        /// <summary>
        /// Eight selectors numbered 1 to 8; members use the plural prefix PYCHECKDETAILITEMS_fld_
        /// even though the enum name is singular.
        /// </summary>
        PYCHECKDETAILITEMS_fld_PYCHECKDETAILITEMSID = 1,
        PYCHECKDETAILITEMS_fld_TRANSACTIONNUMBER = 2,
        PYCHECKDETAILITEMS_fld_TRANSACTIONTYPE = 3,
        PYCHECKDETAILITEMS_fld_DATE = 4,
        PYCHECKDETAILITEMS_fld_DESCRIPTION = 5,
        PYCHECKDETAILITEMS_fld_AMOUNT = 6,
        PYCHECKDETAILITEMS_fld_PARENTID = 7,
        PYCHECKDETAILITEMS_fld_PARENTTYPE = 8,
    }
    
    [System.Runtime.InteropServices.Guid("ea9281af-802d-42ea-ae15-19158d0a5bd6")]
    public enum EPYCHECKLISTACTIONSFields {
        /// <summary>
        /// Thirteen selectors numbered 1 to 13; the three reminder members close the list at 11 to
        /// 13.
        /// </summary>
        PYCHECKLISTACTIONS_fld_PY7CHECKLISTACTIONSID = 1,
        PYCHECKLISTACTIONS_fld_PY7TRACKSDETAILSID = 2,
        PYCHECKLISTACTIONS_fld_DESCRIPTION = 3,
        PYCHECKLISTACTIONS_fld_ACTIONTYPE = 4,
        PYCHECKLISTACTIONS_fld_ACTIONDATEMODE = 5,
        PYCHECKLISTACTIONS_fld_ACTIONDATE = 6,
        PYCHECKLISTACTIONS_fld_ACTIONSTATUS = 7,
        PYCHECKLISTACTIONS_fld_ACTIONPRIORITY = 8,
        PYCHECKLISTACTIONS_fld_ASSIGNEDTOID = 9,
        PYCHECKLISTACTIONS_fld_AUTOREMIND = 10,
        PYCHECKLISTACTIONS_fld_REMINDUSERID = 11,
        PYCHECKLISTACTIONS_fld_REMINDNUMUNITS = 12,
        PYCHECKLISTACTIONS_fld_REMINDUNITTYPE = 13,
    }
    
    [System.Runtime.InteropServices.Guid("47ec0977-954c-4e71-9b04-412eeb124401")]
    public enum EPYCOMPSCHEDULESFields {
        /// <summary>
        /// Nine selectors numbered 1 to 9, with INPERCENT last at 9 after STATUS.
        /// </summary>
        PYCOMPSCHEDULES_fld_PY7COMPSCHEDULESID = 1,
        PYCOMPSCHEDULES_fld_PY7COMPTYPESID = 2,
        PYCOMPSCHEDULES_fld_DESCRIPTION = 3,
        PYCOMPSCHEDULES_fld_STARTDATE = 4,
        PYCOMPSCHEDULES_fld_SEQUENCE = 5,
        PYCOMPSCHEDULES_fld_AMOUNT = 6,
        PYCOMPSCHEDULES_fld_AMOUNTTYPE = 7,
        PYCOMPSCHEDULES_fld_STATUS = 8,
        PYCOMPSCHEDULES_fld_INPERCENT = 9,
    }
    
    [System.Runtime.InteropServices.Guid("03821d2d-a625-483b-bfbf-38945f7a5dd7")]
    public enum EPYCOMPTYPESCHEDULEDETAILSFields {
        /// <summary>
        /// Nine selectors numbered 1 to 9; SEQUENCE is last here at 9 but fifth in
        /// EPYCOMPSCHEDULESFields, so matching names across the two enums do not share values.
        /// </summary>
        PYCOMPTYPESCHEDULEDETAILS_fld_PY7COMPTYPESCHEDULEDETAILSID = 1,
        PYCOMPTYPESCHEDULEDETAILS_fld_PY7EMPLOYEECOMPTYPESID = 2,
        PYCOMPTYPESCHEDULEDETAILS_fld_PY7SCHEDULESID = 3,
        PYCOMPTYPESCHEDULEDETAILS_fld_PERIODENDDATE = 4,
        PYCOMPTYPESCHEDULEDETAILS_fld_AMOUNT = 5,
        PYCOMPTYPESCHEDULEDETAILS_fld_PERCENTAGE = 6,
        PYCOMPTYPESCHEDULEDETAILS_fld_STATUS = 7,
        PYCOMPTYPESCHEDULEDETAILS_fld_AMOUNTTYPE = 8,
        PYCOMPTYPESCHEDULEDETAILS_fld_SEQUENCE = 9,
    }
}
