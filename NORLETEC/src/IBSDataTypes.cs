/*
 * Gives fixed names to integer codes, grouped into enumerations that share no state and call
 * nothing, so the numbers themselves are what any caller stores and compares. Every enum carries a
 * GuidAttribute, which fixes its identity when it is exported to a COM type library. Some groups
 * are powers of two meant for bitwise OR and AND tests. Some format descriptors carry the
 * EFormatBitDef bits in their high-order part. A few groups end with a Max or COUNT name that
 * repeats the value of the last real member.
 */
namespace NORLETEC
{
    /// <summary>
    /// TypeLibTypeAttribute(16) is TypeLibTypeFlags.FHidden, which marks this enum hidden in an
    /// exported type library without changing how C# code uses it; no other enum here carries it.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(16)]
    [System.Runtime.InteropServices.GuidAttribute("8F6DA22A-1524-4593-81E2-38DAAC23EF3C")]
    public enum EFastFieldValueChildren
    {
        
        /// <summary>
        /// Members start at 1, so default(EFastFieldValueChildren), which is 0, has no name and
        /// Enum.IsDefined returns false for it; the same holds for every enum here whose lowest
        /// member is above 0.
        /// </summary>
        FASTFIELDVALUE_child_Distribution = 1,
        
        FASTFIELDVALUE_child_MiscEntries = 2,
        
        FASTFIELDVALUE_child_1099Distribution = 3,
    }
    
    /// <summary>
    /// Two property selectors numbered 1 and 2; as with the other enums, changing a number changes
    /// the integer that reaches any code holding the value as a number.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D20FDDF6-5E08-493C-8934-69094366ACE6")]
    public enum EFastFilterProperties
    {
        
        FAST_FilterProp_SystemMask = 1,
        
        FAST_FilterProp_RecordType = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("9D349842-4D41-49EC-B084-619BF137C29E")]
    public enum EFastGLDistributionTypes
    {
        
        /// <summary>
        /// Both members are negative, with Custom at -2 and Default at -1, so
        /// default(EFastGLDistributionTypes), which is 0, names neither of them.
        /// </summary>
        FastGLDistributionType_Custom = -2,
        
        FastGLDistributionType_Default = -1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("1B5AB08B-F796-4F51-96D6-32767DA1531C")]
    public enum EFastRecordSetChildren
    {
        
        /// <summary>
        /// Child selectors numbered 1 and 2; a value cast from any other integer is still a legal
        /// EFastRecordSetChildren but has no name.
        /// </summary>
        FASTRECORDSET_child_FastFields = 1,
        
        FASTRECORDSET_child_FastRows = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("8F2627F5-3F50-43AA-887C-D2074EFE8BC2")]
    public enum EFastRecordSetRules
    {
        
        /// <summary>
        /// Rule identifiers numbered from 1; the next unused number is 3.
        /// </summary>
        FastRecordSet_rul_UniqueName = 1,
        
        FastRecordSet_rul_ValidDefaultSetID = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("526B66E0-0C15-11D5-A6C5-00C04F20D3C5")]
    public enum EFieldDefaultTypes
    {
        
        /// <summary>
        /// TypeLibVarAttribute(64) is TypeLibVarFlags.FHidden, which hides this single member in an
        /// exported type library; with 7 as the only value, 0 through 6 and 0 as the default all
        /// lack names.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute(64)]
        FieldDefault_ConstituencyCodes = 7,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("68A10851-29BD-11D5-A684-00B0D0273C9F")]
    public enum EFieldFilterCriteriaOps
    {
        
        /// <summary>
        /// eCritOp_AND is 0, so a field or array element of this type that is never assigned reads
        /// as AND, not OR.
        /// </summary>
        eCritOp_AND = 0,
        
        eCritOp_OR = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("B692AD15-80C2-4B6D-8C6E-AD30B17C0379")]
    public enum EFilterChildren
    {
        
        /// <summary>
        /// This enum has a single member; no other value is named.
        /// </summary>
        FILTER_child_FILTERVALUES = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("9A000027-1123-4E77-8A01-B96ED7F67F71")]
    public enum EFilterDetailFields
    {
        
        /// <summary>
        /// Four consecutive numbers from 1 to 4; a new member would take 5.
        /// </summary>
        FILTERDETAIL_fld_FILTERDETAILSID = 1,
        
        FILTERDETAIL_fld_PARENTID = 2,
        
        FILTERDETAIL_fld_FROMID = 3,
        
        FILTERDETAIL_fld_TOID = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("32A9C0CE-B58B-4BC5-BDBE-D810CFDFD636")]
    public enum EFilterFields
    {
        
        /// <summary>
        /// Five consecutive numbers from 1 to 5, with no gaps.
        /// </summary>
        FILTER_fld_FILTERSID = 1,
        
        FILTER_fld_PARENTID = 2,
        
        FILTER_fld_FILTERTYPE = 3,
        
        FILTER_fld_METAOBJECTID = 4,
        
        FILTER_fld_INCLUDEOPTION = 5,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("84689ED4-187B-4F36-9FD2-768CE3C64CCA")]
    public enum EFolderItemType
    {
        
        /// <summary>
        /// Each value is a distinct bit (1, 2, 4, 8), so a combination decodes without loss:
        /// efit_SystemFolder | efit_UserFolder is 5, and (5 &amp; efit_UserFolder) != 0 finds the
        /// user folder bit. The enum has no FlagsAttribute, so ToString on 5 prints the number, not
        /// the member names.
        /// </summary>
        efit_SystemFolder = 1,
        
        efit_SystemFavorite = 2,
        
        efit_UserFolder = 4,
        
        efit_UserFavorite = 8,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("5AEEF734-BB58-4DD8-8C35-A088DAA36A43")]
    public enum EFormatBitDef
    {
        
        /// <summary>
        /// The four values are the bits 0x8000, 0x4000, 0x2000 and 0x1000, all in the top four bits
        /// of a 16-bit word. The low twelve bits stay free for a number stored under them, as the
        /// high EFormatDescriptors values show.
        /// </summary>
        fmtbitBitFormat = 32768,
        
        fmtbitAlpha = 16384,
        
        fmtbitNumeric = 8192,
        
        fmtbitUserDefinedID = 4096,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("FFCF3637-CF87-11D3-90B4-00C04F37AA48")]
    public enum EFormatDescriptors
    {
        
        /// <summary>
        /// fmtAlpha is 0 and so is the default of this enum. Members are not declared in value
        /// order; only the assigned number matters, and the compiler does not reject two members
        /// that share a number.
        /// </summary>
        fmtAlpha = 0,
        
        fmtAMOUNT = 1,
        
        fmtNUMBER = 2,
        
        fmtNUMBER_FORMATTED = 3,
        
        fmtZIPCODE_ALPHA = 4,
        
        fmtSTATICENTRY = 8,
        
        /// <summary>
        /// Values between the named ones, such as 5 to 7 and 9, are unnamed; casting one of them
        /// gives a legal EFormatDescriptors value without a name.
        /// </summary>
        fmtDATEMDY = 10,
        
        fmtMMDD = 11,
        
        fmtMMYYYY = 12,
        
        fmtSTATE = 20,
        
        fmtTIME = 21,
        
        fmtPHONE = 22,
        
        fmtZIPCODE = 23,
        
        fmtSSN = 24,
        
        fmtRATE = 25,
        
        fmtMEMO = 26,
        
        fmtDATE_FUZZY = 33,
        
        fmtSTATICLOCALENTRY = 34,
        
        fmtUSER_NAME = 37,
        
        fmtTRANSIT_ROUTING = 45,
        
        fmtDATE_TIME = 51,
        
        fmtAMOUNT_NOCURRENCY = 63,
        
        fmtAMOUNT_NEGATIVE = 69,
        
        /// <summary>
        /// Declared after the 69 entry but valued 64; reordering the declarations would change
        /// nothing, while changing the number would.
        /// </summary>
        fmtAMOUNT_NEGATIVE_NOCURRENCY = 64,
        
        fmtTABLEENTRY = 70,
        
        fmtTIMEINTERVAL = 75,
        
        fmtACCOUNT_ID = 78,
        
        fmtPROJECT_ID = 79,
        
        fmtRATE_NOMAX = 83,
        
        fmtCONS_ACCOUNT_ID = 85,
        
        fmtNUMBER_DECIMAL = 93,
        
        fmtAMOUNT_THREE_DECIMAL = 94,
        
        fmtAMOUNT_NEGATIVE_THREE_DECIMAL = 97,
        
        fmtBOOLEAN = 98,
        
        fmtPERCENT_NONNEGATIVE = 99,
        
        fmtAMOUNT_FORMAT_ZERO = 100,
        
        fmtAMOUNT_NEGATIVE_FORMAT_ZERO = 101,
        
        fmtNUMBER_NEGATIVE = 103,
        
        fmtNUMBER_ZERO = 104,
        
        fmtAMOUNT_NOCURRENCY_FORMAT_ZERO = 105,
        
        fmtPERCENT_NONNEGATIVE_FOUR_DECIMAL = 106,
        
        fmtNUMBER_NOMAX = 107,
        
        fmtENCRYPTED = 110,
        
        /// <summary>
        /// The values 36, 42 and 46 are declared after 110. Before picking a number for a new
        /// descriptor, check the whole list, not just its tail, because a duplicate compiles
        /// without a warning.
        /// </summary>
        fmtNUMBER_DEFAULT_ZERO = 36,
        
        fmtAMOUNT_ALLOW_ZERO = 42,
        
        fmtBINARY = 46,
        
        fmtRATE_FOUR_DECIMAL = 111,
        
        fmtDATE_YY = 112,
        
        fmtDATE_YYYY = 113,
        
        fmtDATE_YEAR = 114,
        
        fmtDATE_MDY_HHMM = 115,
        
        /// <summary>
        /// 49153 is 0xC001, which is fmtbitBitFormat (0x8000) | fmtbitAlpha (0x4000) | 1. The run
        /// up to fmtPASSWORD at 49164 (0xC00C) keeps those two high bits with low parts 1 through
        /// 12, so (value &amp; fmtbitAlpha) != 0 holds for each of them.
        /// </summary>
        fmtCDFA = 49153,
        
        fmtDESENCRYPTED = 49154,
        
        fmtCREDITCARD = 49155,
        
        fmtACCOUNTNUMBER = 49156,
        
        fmtTAXIDNUMBER = 49157,
        
        fmtREFERENCENUMBER = 49158,
        
        fmtROUTINGNUM_US = 49159,
        
        fmtROUTINGNUM_AU = 49160,
        
        fmtROUTINGNUM_NZ = 49161,
        
        fmtROUTINGNUM_CN = 49162,
        
        fmtMD5 = 49163,
        
        fmtPASSWORD = 49164,
        
        /// <summary>
        /// 40961 is 0xA001, which is fmtbitBitFormat (0x8000) | fmtbitNumeric (0x2000) | 1. The run
        /// up to fmtAMOUNT_FIVEDECIMAL at 40972 (0xA00C) has low parts 1 through 12. A test against
        /// fmtbitNumeric is true here and false for the 0xC0xx run.
        /// </summary>
        fmtNUMBER_DECIMAL_UPTO5 = 40961,
        
        fmtEMPLOYEE_ID = 40962,
        
        fmtNUMBER_THREE_DECIMAL_FORMAT_ZERO = 40963,
        
        fmtPERCENT_NONNEGATIVE_FIVE_DECIMAL = 40964,
        
        fmtNUMBER_DECIMAL_UPTO7_FORMAT_ZERO = 40965,
        
        fmtAMOUNT_UPTO5_FORMAT_ZERO = 40966,
        
        fmtRATE_FOUR_DECIMAL_FORMAT_ZERO = 40967,
        
        fmtAMOUNT_UPTO5 = 40968,
        
        fmtNUMBER_DECIMAL_UPTO7 = 40969,
        
        fmtAMOUNT_UPTO4 = 40970,
        
        fmtAMOUNT_UPTO6 = 40971,
        
        fmtAMOUNT_FIVEDECIMAL = 40972,
        
        /// <summary>
        /// 45057 is 0xB001, which is fmtbitBitFormat | fmtbitNumeric | fmtbitUserDefinedID (0x8000
        /// + 0x2000 + 0x1000) | 1, and 45058 has low part 2. Every descriptor below 0x1000, such as
        /// 115, has none of the EFormatBitDef bits set.
        /// </summary>
        fmtRATE_ID = 45057,
        
        fmtPOOL_ID = 45058,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("09EC9C34-9B82-11D4-91FF-00C04F5C8C0F")]
    public enum EGCChangeType
    {
        
        /// <summary>
        /// Change types run from 1 to 50 without gaps, so GCType_COUNT at the end equals the number
        /// of named types.
        /// </summary>
        GCType_GLProject = 1,
        
        GCType_GLAccount = 2,
        
        GCType_GLTransaction = 3,
        
        GCType_Product = 4,
        
        GCType_APVendor = 5,
        
        GCType_APInvoice = 6,
        
        GCType_APCreditMemo = 7,
        
        GCType_APRecurringInvoice = 8,
        
        GCType_APPurchaseOrder = 9,
        
        GCType_APReceipt = 10,
        
        GCType_Adjustment = 11,
        
        GCType_FAAsset = 12,
        
        GCType_FATransaction = 13,
        
        GCType_ARBillingItem = 14,
        
        GCType_ARClient = 15,
        
        GCType_ARCharge = 16,
        
        GCType_ARCredit = 17,
        
        GCType_ARInvoice = 18,
        
        GCType_ARInvoiceLineItem = 19,
        
        GCType_ARRefund = 20,
        
        GCType_ARReturn = 21,
        
        GCType_ARRecurringInvoice = 22,
        
        GCType_ARReturnLineItems = 23,
        
        GCType_ARRecurringInvoiceLI = 24,
        
        GCType_APRequisition = 25,
        
        GCType_EACourse = 26,
        
        GCType_EAApplicant = 27,
        
        GCType_EAStudent = 28,
        
        GCType_PYEmployee = 29,
        
        GCType_PYEmployeePaytype = 30,
        
        GCType_PYEmployeeBenefit = 31,
        
        GCType_PYEmployeeDeduction = 32,
        
        GCType_PYPaytype = 33,
        
        GCType_PYBenefit = 34,
        
        GCType_PYDeduction = 35,
        
        GCType_PYEvent = 36,
        
        GCType_PYTimeEntry = 37,
        
        GCType_PYFlexPlan = 38,
        
        GCType_PYAttRecord = 39,
        
        GCType_PYAttPlan = 40,
        
        GCType_SBBillingItem = 41,
        
        GCType_SBIndividual = 42,
        
        GCType_SBOrganization = 43,
        
        GCType_SBStudent = 44,
        
        GCType_SBCharge = 45,
        
        GCType_SBCredit = 46,
        
        GCType_SBRefund = 47,
        
        GCType_SBAdvanceDeposit = 48,
        
        GCType_SBFinancialAid = 49,
        
        GCType_SBBillingSchedule = 50,
        
        /// <summary>
        /// GCType_COUNT shares the value 50 with GCType_SBBillingSchedule, so a value of 50 matches
        /// both names. Enum.GetName or ToString returns one of the two, and which one is not
        /// guaranteed. A loop from 1 through GCType_COUNT inclusive visits each type exactly once.
        /// Adding a type at 51 without raising COUNT would leave that type out of such a loop.
        /// </summary>
        GCType_COUNT = 50,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("BC7B4590-7F3F-11D4-91DB-00C04F5C8C0F")]
    public enum EGCOperationBitValue
    {
        
        /// <summary>
        /// Powers of two from 2 through 256, with bit value 1 unused. Operations combine by OR: Add
        /// | Delete is 18, and (18 &amp; GCOpBitValue_Delete) != 0 detects the delete bit.
        /// </summary>
        GCOpBitValue_Add = 2,
        
        GCOpBitValue_Replace = 4,
        
        GCOpBitValue_PartialReplace = 8,
        
        GCOpBitValue_Delete = 16,
        
        GCOpBitValue_IncDec = 32,
        
        GCOpBitValue_Copy = 64,
        
        GCOpBitValue_Swap = 128,
        
        GCOpBitValue_Move = 256,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("CBF9144D-3750-4DBD-873A-1D1D71585200")]
    public enum EGLACCOUNTBUDGETSFields
    {
        
        /// <summary>
        /// Fourteen consecutive numbers from 1; DATEADDED (7) and DATECHANGED (9) sit between the
        /// two user identifiers and are not grouped apart from them.
        /// </summary>
        GLACCOUNTBUDGETS_fld_GL7ACCOUNTBUDGETSID = 1,
        
        GLACCOUNTBUDGETS_fld_GL7BUDGETSCENARIOSID = 2,
        
        GLACCOUNTBUDGETS_fld_GL7ACCOUNTSID = 3,
        
        GLACCOUNTBUDGETS_fld_AMOUNT = 4,
        
        GLACCOUNTBUDGETS_fld_NOTES = 5,
        
        GLACCOUNTBUDGETS_fld_ADDEDBYID = 6,
        
        GLACCOUNTBUDGETS_fld_DATEADDED = 7,
        
        GLACCOUNTBUDGETS_fld_LASTCHANGEDBYID = 8,
        
        GLACCOUNTBUDGETS_fld_DATECHANGED = 9,
        
        GLACCOUNTBUDGETS_fld_ACCOUNTDESCRIPTION = 10,
        
        GLACCOUNTBUDGETS_fld_ACCOUNTCATEGORY = 11,
        
        GLACCOUNTBUDGETS_fld_ADJUSTMENTREASON = 12,
        
        GLACCOUNTBUDGETS_fld_ADJUSTMENTDATE = 13,
        
        GLACCOUNTBUDGETS_fld_IMPORTID = 14,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("D3D4F510-94A4-11D4-91A0-00C04F37D1AC")]
    public enum EGLAccountSummaryEncumbranceType
    {
        
        /// <summary>
        /// Both is 0 and so is the default value. Regular (1) and Encumbrance (2) are separate
        /// choices, and Both is not their OR, which would be 3.
        /// </summary>
        GLAccountSummary_EncumbranceType_Both = 0,
        
        GLAccountSummary_EncumbranceType_Regular = 1,
        
        GLAccountSummary_EncumbranceType_Encumbrance = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("7B943860-94A3-11D4-91A0-00C04F37D1AC")]
    public enum EGLAccountSummaryTransactionType
    {
        
        /// <summary>
        /// The same layout as the encumbrance selector: Both is 0, the default, and Debit and
        /// Credit are 1 and 2, not combinable bits.
        /// </summary>
        GLAccountSummary_TranType_Both = 0,
        
        GLAccountSummary_TranType_Debit = 1,
        
        GLAccountSummary_TranType_Credit = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("83BB15D0-90CA-11D4-919D-00C04F37D1AC")]
    public enum EGLAccountTopViewFilters
    {
        
        /// <summary>
        /// Two filter choices numbered 1 and 2.
        /// </summary>
        tvf_Account_All = 1,
        
        tvf_Account_CustomWhereClause = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("48CC0B6E-196D-4330-A979-2FC43ABA4D8A")]
    public enum EGLActivityFilterType
    {
        
        /// <summary>
        /// Filter kinds 1 to 3, one per activity grouping named by the suffix.
        /// </summary>
        GLActivityFilterType_Account = 1,
        
        GLActivityFilterType_Project = 2,
        
        GLActivityFilterType_Grant = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("C2FD5CDD-A741-4326-8A96-5B8FE0C6B7B1")]
    public enum EGLConsolidationImportBeginningBalanceWarningFlags
    {
        
        /// <summary>
        /// These values are 1, 2 and 3, not distinct bits: Warn | IncludeBalances gives 3, the same
        /// as ExcludeBalances. Despite the Flags in the type name, they compare as single choices
        /// with == and cannot be combined.
        /// </summary>
        GLConsolidationImportBeginningBalanceWarningFlag_Warn = 1,
        
        GLConsolidationImportBeginningBalanceWarningFlag_IncludeBalances = 2,
        
        GLConsolidationImportBeginningBalanceWarningFlag_ExcludeBalances = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("756EA721-32EE-4E6E-862D-B9B2CBB19A26")]
    public enum EGLGenARTranLItemGeneralSettings
    {
        
        /// <summary>
        /// Settings numbered 1 to 3, belonging to the single legend item declared next.
        /// </summary>
        GLGenARTranLItemGeneralAlternatingRow = 1,
        
        GLGenARTranLItemGeneralNegativeAmt = 2,
        
        GLGenARTranLItemGeneralOverLimit = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("EA3C7EB0-424A-445E-A1D2-7F0A3DD595B0")]
    public enum EGLGenARTranLegendItems
    {
        
        /// <summary>
        /// This enum has a single member, valued 1.
        /// </summary>
        GLGenARTranLItemGeneral = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("058E4832-AD83-4E94-9B81-8F5CBDC494D1")]
    public enum EGLPROJECTBUDGETDETAILSFields
    {
        
        /// <summary>
        /// Seven consecutive numbers from 1; the two sequence members come last at 6 and 7.
        /// </summary>
        GLPROJECTBUDGETDETAILS_fld_GL7PROJECTBUDGETDETAILSID = 1,
        
        GLPROJECTBUDGETDETAILS_fld_GL7PROJECTBUDGETSID = 2,
        
        GLPROJECTBUDGETDETAILS_fld_GL7FISCALPERIODSID = 3,
        
        GLPROJECTBUDGETDETAILS_fld_AMOUNT = 4,
        
        GLPROJECTBUDGETDETAILS_fld_PERCENT = 5,
        
        GLPROJECTBUDGETDETAILS_fld_FISCALPERIODSEQUENCE = 6,
        
        GLPROJECTBUDGETDETAILS_fld_BUDGETSEQUENCE = 7,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("9076DFC2-117E-4D28-9E79-4E7123E11C01")]
    public enum EGLPROJECTBUDGETSFields
    {
        
        /// <summary>
        /// Seven consecutive numbers from 1. GL7ACCOUNTBUDGETSID is 2 here but 1 in
        /// EGLACCOUNTBUDGETSFields, so numbers for same-named members are not interchangeable
        /// across enums.
        /// </summary>
        GLPROJECTBUDGETS_fld_GL7PROJECTBUDGETSID = 1,
        
        GLPROJECTBUDGETS_fld_GL7ACCOUNTBUDGETSID = 2,
        
        GLPROJECTBUDGETS_fld_AMOUNT = 3,
        
        GLPROJECTBUDGETS_fld_GL7ACCOUNTSID = 4,
        
        GLPROJECTBUDGETS_fld_GL7PROJECTSID = 5,
        
        GLPROJECTBUDGETS_fld_PROJECTDESCRIPTION = 6,
        
        GLPROJECTBUDGETS_fld_TCODEID = 7,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("90E96171-B6EA-4FD2-80BD-D84DFA837D0B")]
    public enum EGLPostProcessingOptions
    {
        
        /// <summary>
        /// Two exclusive options, 1 and 2, not bits that combine.
        /// </summary>
        GLPost_optValidate = 1,
        
        GLPost_optValidateAndPost = 2,
    }
    
    
    [System.Runtime.InteropServices.GuidAttribute("605312F1-D8F7-11D3-90BD-00C04F37AA48")]
    public enum EGLProductFlags
    {
        
        /// <summary>
        /// Eleven distinct bits from 1 through 1024, so any set of them fits in 0x7FF (2047). For
        /// example bbGLsys_FundAccounting | bbGLsys_Projects | bbGLsys_Encumbrance is 1 + 4 + 8 =
        /// 13, and (13 &amp; bbGLsys_Projects) != 0 is true.
        /// </summary>
        bbGLsys_FundAccounting = 1,
        
        bbGLsys_ForProfit = 2,
        
        bbGLsys_Projects = 4,
        
        bbGLsys_Encumbrance = 8,
        
        bbGLsys_BudgetManagement = 16,
        
        bbGLsys_AllocationManagement = 32,
        
        bbGLsys_TransactionCodes = 64,
        
        bbGLsys_AdvancedSecurity = 128,
        
        bbGLsys_ConsolidationManagement = 256,
        
        bbGLsys_ConsolidationHeadquarter = 512,
        
        bbGLsys_Lite = 1024,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("EB9241A0-8028-11D4-918D-00C04F37D1AC")]
    public enum EGLUserDocProcessOptions
    {
        
        /// <summary>
        /// Two options numbered 1 and 2.
        /// </summary>
        GLUserDoc_Option_Defaults = 1,
        
        GLUserDoc_Option_UserOptions = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("117E17F5-8B3E-40C3-BBF4-4A80A219A9DD")]
    public enum EGSTSALESTAXFields
    {
        
        /// <summary>
        /// Six consecutive numbers from 1; PARENTID (3) and PARENTOBJECTTYPE (4) are adjacent.
        /// </summary>
        GSTSALESTAX_fld_GSTSALESTAXID = 1,
        
        GSTSALESTAX_fld_TAXENTITYID = 2,
        
        GSTSALESTAX_fld_PARENTID = 3,
        
        GSTSALESTAX_fld_PARENTOBJECTTYPE = 4,
        
        GSTSALESTAX_fld_AMOUNT = 5,
        
        GSTSALESTAX_fld_PERCENT = 6,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("DD44C3F5-A7C9-4C25-BEEF-12C035370B4F")]
    public enum EGenerateAutoPaymentPreviewFields
    {
        
        /// <summary>
        /// Twelve consecutive numbers, with SELECTED first at 1 rather than the ID member, which is
        /// 2.
        /// </summary>
        GENERATEAUTOPAYMENTSPREVIEW_fld_SELECTED = 1,
        
        GENERATEAUTOPAYMENTSPREVIEW_fld_GENERATEAUTOPAYMENTSPREVIEWID = 2,
        
        GENERATEAUTOPAYMENTSPREVIEW_fld_GENERATEAUTOPAYMENTSID = 3,
        
        GENERATEAUTOPAYMENTSPREVIEW_fld_RECORDNAME = 4,
        
        GENERATEAUTOPAYMENTSPREVIEW_fld_RECORDID = 5,
        
        GENERATEAUTOPAYMENTSPREVIEW_fld_PAYMENTNAME = 6,
        
        GENERATEAUTOPAYMENTSPREVIEW_fld_PAYMENTDATE = 7,
        
        GENERATEAUTOPAYMENTSPREVIEW_fld_PAYMENTAMOUNT = 8,
        
        GENERATEAUTOPAYMENTSPREVIEW_fld_AUTOPAYSCHEDULEPAYMENTSID = 9,
        
        GENERATEAUTOPAYMENTSPREVIEW_fld_AUTOPAYPLANID = 10,
        
        GENERATEAUTOPAYMENTSPREVIEW_fld_SCHEDULETYPE = 11,
        
        GENERATEAUTOPAYMENTSPREVIEW_fld_RECORDNAMESORT = 12,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("A071F36F-3078-4E14-A1B6-F0A126D89A3B")]
    public enum EGenerateAutoPaymentsChildren
    {
        
        /// <summary>
        /// Child selectors 1 to 4; FILTERVALUES shares its position 1 with
        /// FILTER_child_FILTERVALUES, though the two enums are separate types.
        /// </summary>
        GENERATEAUTOPAYMENTS_child_FILTERVALUES = 1,
        
        GENERATEAUTOPAYMENTS_child_DEPOSIT = 2,
        
        GENERATEAUTOPAYMENTS_child_PAYMENT = 3,
        
        GENERATEAUTOPAYMENTS_child_PREVIEWPAYMENTS = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("E2C8F670-544C-4125-8A6F-5D304461A149")]
    public enum EGenerateAutoPaymentsFields
    {
        
        /// <summary>
        /// Twenty-four consecutive numbers from 1 to 24 with no gaps; the next unused number is 25.
        /// </summary>
        GENERATEAUTOPAYMENTS_fld_GENERATEAUTOPAYMENTSID = 1,
        
        GENERATEAUTOPAYMENTS_fld_INCLUDEFIXED = 2,
        
        GENERATEAUTOPAYMENTS_fld_FIXEDDATESTOINCLUDE = 3,
        
        GENERATEAUTOPAYMENTS_fld_FIXEDDATESTART = 4,
        
        GENERATEAUTOPAYMENTS_fld_FIXEDDATEEND = 5,
        
        GENERATEAUTOPAYMENTS_fld_INCLUDEUNLIMITED = 6,
        
        GENERATEAUTOPAYMENTS_fld_UNLIMITEDCRITERIA = 7,
        
        GENERATEAUTOPAYMENTS_fld_UNLIMITEDDATE = 8,
        
        GENERATEAUTOPAYMENTS_fld_UNLIMITEDNUMBER = 9,
        
        GENERATEAUTOPAYMENTS_fld_CREATEOUTPUTQUERY = 10,
        
        GENERATEAUTOPAYMENTS_fld_DEPOSITDATE = 11,
        
        GENERATEAUTOPAYMENTS_fld_DEPOSITENTRYDATE = 12,
        
        GENERATEAUTOPAYMENTS_fld_DEPOSITSTATUS = 13,
        
        GENERATEAUTOPAYMENTS_fld_DEPOSITDESCRIPTION = 14,
        
        GENERATEAUTOPAYMENTS_fld_DEPOSITPOSTSTATUS = 15,
        
        GENERATEAUTOPAYMENTS_fld_DEPOSITPOSTDATE = 16,
        
        GENERATEAUTOPAYMENTS_fld_DEPOSITBANKACCOUNT = 17,
        
        GENERATEAUTOPAYMENTS_fld_DEPOSITCASHACCOUNT = 18,
        
        GENERATEAUTOPAYMENTS_fld_DEPOSITPROJECTEDPAYMENTS = 19,
        
        GENERATEAUTOPAYMENTS_fld_DEPOSITPROJECTEDTOTAL = 20,
        
        GENERATEAUTOPAYMENTS_fld_PAYMENTDATETYPE = 21,
        
        GENERATEAUTOPAYMENTS_fld_PAYMENTDATE = 22,
        
        GENERATEAUTOPAYMENTS_fld_PAYMENTCOMMENT = 23,
        
        GENERATEAUTOPAYMENTS_fld_PAYMENTSOURCE = 24,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("85B66506-F3DF-4284-BF2F-F53778A520C4")]
    public enum EGenerateAutoPaymentsRules
    {
        
        /// <summary>
        /// Rule identifiers 1 to 5 in one consecutive run.
        /// </summary>
        GENERATEAUTOPAYMENTS_rul_DatesEntered = 1,
        
        GENERATEAUTOPAYMENTS_rul_ValidDateRange = 2,
        
        GENERATEAUTOPAYMENTS_rul_ValidPostDate = 3,
        
        GENERATEAUTOPAYMENTS_rul_HasDefaultSummaryAccount = 4,
        
        GENERATEAUTOPAYMENTS_rul_HasDefaultPaymentAccount = 5,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("15FAAE80-A706-4F4C-9BD9-98AF21FEF0A0")]
    public enum EGenerateAutoPaymentsSubObjects
    {
        
        /// <summary>
        /// This enum has a single member, valued 1.
        /// </summary>
        GENERATEAUTOPAYMENTS_sub_FILTERTYPES = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("FFCF364C-CF87-11D3-90B4-00C04F37AA48")]
    public enum EGridActions
    {
        
        /// <summary>
        /// Four grid actions numbered 1 to 4; they are sequential numbers, not bits.
        /// </summary>
        eGridAction_Export = 1,
        
        eGridAction_Find = 2,
        
        eGridAction_Legend = 3,
        
        eGridAction_Columns = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("55DB64E6-F0AE-4538-A612-F1BCDC5B6CA6")]
    public enum EImportFieldsFields2
    {
        
        /// <summary>
        /// Fourteen consecutive numbers from 1; TableEntryFormat is 14 here and 42 in
        /// EImportParametersFields2.
        /// </summary>
        ImportFields2_fld_ID = 1,
        
        ImportFields2_fld_ImportParametersID = 2,
        
        ImportFields2_fld_Sequence = 3,
        
        ImportFields2_fld_Name = 4,
        
        ImportFields2_fld_FixedWidth = 5,
        
        ImportFields2_fld_OTMExtension = 6,
        
        ImportFields2_fld_ChildObjKey = 7,
        
        ImportFields2_fld_dbfieldnum = 8,
        
        ImportFields2_fld_FieldKey = 9,
        
        ImportFields2_fld_DisplayText = 10,
        
        ImportFields2_fld_HeaderName = 11,
        
        ImportFields2_fld_OneToMany = 12,
        
        ImportFields2_fld_SpecialFieldID = 13,
        
        ImportFields2_fld_TableEntryFormat = 14,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("02094328-A826-4FA9-BEDB-3828472DF4E6")]
    public enum EImportParametersFields2
    {
        
        /// <summary>
        /// Forty-three consecutive numbers from 1 with no gaps, so the next unused number is 44.
        /// </summary>
        Import2_fld_ID = 1,
        
        Import2_fld_AddedByID = 2,
        
        Import2_fld_AutoAddRecords = 3,
        
        Import2_fld_AutoTableEntries = 4,
        
        Import2_fld_ControlReport = 5,
        
        Import2_fld_ControlReportAction = 6,
        
        Import2_fld_CustomQualifier = 7,
        
        Import2_fld_DateAdded = 8,
        
        Import2_fld_DateChanged = 9,
        
        Import2_fld_Description = 10,
        
        Import2_fld_DupCheck = 11,
        
        Import2_fld_ExceptionFile = 12,
        
        Import2_fld_ExceptionFileName = 13,
        
        Import2_fld_FieldFile = 14,
        
        Import2_fld_FieldNames = 15,
        
        Import2_fld_FieldSeparator = 16,
        
        Import2_fld_FileFormat = 17,
        
        Import2_fld_FileName = 18,
        
        Import2_fld_ImportAction = 19,
        
        Import2_fld_ImportedQuery = 20,
        
        Import2_fld_ImportType = 21,
        
        /// <summary>
        /// C# names are case-sensitive, so this lower-case member must be written exactly as
        /// import2_fld_includefields.
        /// </summary>
        import2_fld_includefields = 22,
        
        Import2_fld_IncludeRecords = 23,
        
        Import2_fld_IncludeRecordsQuery = 24,
        
        Import2_fld_IncludeRecordsDate = 25,
        
        Import2_fld_LastChangedByID = 26,
        
        Import2_fld_LastRun = 27,
        
        Import2_fld_MatchType = 28,
        
        Import2_fld_Name = 29,
        
        Import2_fld_NumFields = 30,
        
        Import2_fld_CustomFieldSeparator = 31,
        
        Import2_fld_OthersExecute = 32,
        
        Import2_fld_OthersModify = 33,
        
        Import2_fld_TextQualifier = 34,
        
        Import2_fld_RecordLen = 35,
        
        Import2_fld_UpdatedQuery = 36,
        
        Import2_fld_SystemMask = 37,
        
        Import2_fld_CompanyID = 38,
        
        Import2_fld_OrgBanksID = 39,
        
        Import2_fld_DefaultSetID = 40,
        
        Import2_fld_CreatedByName = 41,
        
        Import2_fld_TableEntryFormat = 42,
        
        Import2_fld_OverrideWarnings = 43,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("9988C91E-D085-441B-A00D-B76DF0E131EA")]
    public enum EImportProperties
    {
        
        /// <summary>
        /// Twelve property selectors from 1 to 12. The _Count variants at 7 and 8 follow the plain
        /// and WithDate forms at 5 and 6 in the same order.
        /// </summary>
        EImportProperty_TopFKObjectID = 1,
        
        EImportProperty_TopFKField = 2,
        
        EImportProperty_DistributionCategory = 3,
        
        EImportProperty_ForbidImportUpdate = 4,
        
        EImportProperty_GetSQLForImport = 5,
        
        EImportProperty_GetSQLForImportWithDate = 6,
        
        EImportProperty_GetSQLForImport_Count = 7,
        
        EImportProperty_GetSQLForImportWithDate_Count = 8,
        
        EImportProperty_InstanceForbidSave = 9,
        
        EImportProperty_GetParentMetaObjectID = 10,
        
        EImportProperty_ForbidAddTableEntries = 11,
        
        EImportProperty_HideParentLinkOnMainForm = 12,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("64B66C9D-F2ED-4F57-95A5-34148E6AD2BD")]
    public enum EIntegrationSynchHandlerSources
    {
        
        /// <summary>
        /// Three source selectors numbered 1 to 3.
        /// </summary>
        IntSynchHandlerSource_EE = 1,
        
        IntSynchHandlerSource_RE = 2,
        
        IntSynchHandlerSource_UserData = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("069EFC03-4A66-40ED-ADB7-460C6B5D0745")]
    public enum EInvActSettingsMiscEntries
    {
        
        InvActSettingMiscEntries_Present = 1,
        
        /// <summary>
        /// _Max repeats the value 1 of _Present, so GetName(1) may return either name. A range
        /// check of 1 through _Max accepts exactly the one real entry.
        /// </summary>
        InvActSettingMiscEntries_Max = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("B621DC47-5560-4438-8482-77077641365E")]
    public enum EInvActSettingsStatus
    {
        
        InvActSettingStatus_Approved = 1,
        
        InvActSettingStatus_Deleted = 2,
        
        InvActSettingStatus_Paid = 3,
        
        InvActSettingStatus_Partially_Paid = 4,
        
        InvActSettingStatus_Pending = 5,
        
        /// <summary>
        /// _Max shares 5 with _Pending, the highest status, so 1 through _Max covers all five
        /// statuses. A new status at 6 would fall outside that range unless _Max moved with it.
        /// </summary>
        InvActSettingStatus_Max = 5,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("0A964961-29CA-11D5-937D-00C04F231689")]
    public enum EJOURNALREFFIELDSFields
    {
        
        /// <summary>
        /// Ten consecutive numbers from 1. SYSTEMMASK is 2 here but 3 in EJOURNALREFSFields, so one
        /// enum's numbers must not be used for the other.
        /// </summary>
        JOURNALREFFIELDS_fld_JOURNALREFFIELDSID = 1,
        
        JOURNALREFFIELDS_fld_SYSTEMMASK = 2,
        
        JOURNALREFFIELDS_fld_FIELDNAME = 3,
        
        JOURNALREFFIELDS_fld_TYPEMASK = 4,
        
        JOURNALREFFIELDS_fld_SEQUENCE = 5,
        
        JOURNALREFFIELDS_fld_DATAOBJECT = 6,
        
        JOURNALREFFIELDS_fld_FIELDNUMBER = 7,
        
        JOURNALREFFIELDS_fld_DEFAULTLENGTH = 8,
        
        JOURNALREFFIELDS_fld_EDITABLE = 9,
        
        JOURNALREFFIELDS_fld_PROCESSMASK = 10,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("0A964960-29CA-11D5-937D-00C04F231689")]
    public enum EJOURNALREFSFields
    {
        
        /// <summary>
        /// Nine consecutive numbers from 1; JOURNALREFFIELDSID at 2 names the field-definition
        /// identifier listed in the enum above.
        /// </summary>
        JOURNALREFS_fld_JOURNALREFSID = 1,
        
        JOURNALREFS_fld_JOURNALREFFIELDSID = 2,
        
        JOURNALREFS_fld_SYSTEMMASK = 3,
        
        JOURNALREFS_fld_TYPE = 4,
        
        JOURNALREFS_fld_CREDIT = 5,
        
        JOURNALREFS_fld_LENGTH = 6,
        
        JOURNALREFS_fld_COMPANYID = 7,
        
        JOURNALREFS_fld_SEQUENCE = 8,
        
        JOURNALREFS_fld_RECORDID = 9,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("D533826E-0B46-4EA0-B9CA-4C25C7EE3B51")]
    public enum EJournalRefFieldDeletionRules
    {
        
        /// <summary>
        /// This enum has a single deletion rule, valued 1.
        /// </summary>
        JournalRefField_deletion_rul_UsedByJournalRef = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("BACEEB43-431C-4775-8F4A-A26DA5EC7AD9")]
    public enum EJournalRefRules
    {
        
        /// <summary>
        /// Two rule identifiers numbered 1 and 2.
        /// </summary>
        JournalRef_rul_ValidJournalField = 1,
        
        JournalRef_rul_LengthRequired = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("2DCEF12A-6BD6-4E2C-B3D7-A5B8817F908C")]
    public enum ELETTERSDOCUMENTSFIELD
    {
        
        /// <summary>
        /// Six consecutive numbers from 1 to 6.
        /// </summary>
        LETTERSDOCUMENTS_fld_LETTERSDOCUMENTSID = 1,
        
        LETTERSDOCUMENTS_fld_MENUNAME = 2,
        
        LETTERSDOCUMENTS_fld_LETTERSID = 3,
        
        LETTERSDOCUMENTS_fld_SEQUENCE = 4,
        
        LETTERSDOCUMENTS_fld_USERSID = 5,
        
        LETTERSDOCUMENTS_fld_RECORDTYPE = 6,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("6E7F4C40-7F47-4108-A970-C06F1C2EAB45")]
    public enum ELIReceiptPrefs
    {
        
        /// <summary>
        /// Two preference selectors, 1 and 2, not bits.
        /// </summary>
        LIReceiptDefRevPostDate = 1,
        
        LIReceiptPromptForInvoice = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("DF5DA735-92F5-48EA-A2EE-4900D4B63726")]
    public enum ELISettingsMiscEntries
    {
        
        LISettingMiscEntries_Present = 1,
        
        /// <summary>
        /// _Max repeats the value 1 of _Present, the same pattern as EInvActSettingsMiscEntries, so
        /// the two names are interchangeable as numbers.
        /// </summary>
        LISettingMiscEntries_Max = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("E18C7762-9DA4-46C3-B6F7-98C14FC4502E")]
    public enum ELISettingsStatus
    {
        
        /// <summary>
        /// Statuses 1 to 6. The three receipt states come before the three usage states, and none
        /// of them is 0.
        /// </summary>
        LISettingStatus_Not_Receipted = 1,
        
        LISettingStatus_Partially_Receipted = 2,
        
        LISettingStatus_Fully_Receipted = 3,
        
        LISettingStatus_Unused = 4,
        
        LISettingStatus_PartiallyUsed = 5,
        
        LISettingStatus_FullyUsed = 6,
        
        /// <summary>
        /// _Max shares 6 with LISettingStatus_FullyUsed. A range test of 1 through _Max admits all
        /// six statuses, and GetName(6) may return either name.
        /// </summary>
        LISettingStatus_Max = 6,
    }
}
