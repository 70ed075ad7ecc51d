/*
 * Declares the integer constant sets that this program shares with a COM type library. They cover
 * GL account categories and types, global attribute and media record kinds, image constants,
 * import exception codes and import kinds, installed countries, key indicators and MICR types.
 * Each enum carries a fixed GuidAttribute and no state, and none refers to another. Members cross
 * the interop boundary as plain integers, so their numeric values, not their names, are what
 * callers rely on. Several of these enums start at 1, so their default value of 0 names no member.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The GuidAttribute fixes the identifier this enum has in the type library, so changing it
    /// gives clients a different type even if the members stay the same.
    /// </summary>
    [Guid("FFCF3646-CF87-11D3-90B4-00C04F37AA48")]
    public enum bbGLAcctCategories
    {
        /// <summary>
        /// Zero is the default of any enum field, so an unassigned bbGLAcctCategories reads as
        /// ACCTCAT_ALL rather than as an unnamed value.
        /// </summary>
        ACCTCAT_ALL = 0,
        ACCTCAT_ASSET = 1,
        ACCTCAT_LIABILITY = 2,
        ACCTCAT_FUNDBAL = 3,
        ACCTCAT_REVENUE = 4,
        ACCTCAT_EXPENSE = 5,
        ACCTCAT_GIFT = 6,
        /// <summary>
        /// Values run without gaps from 0 to 7, so an integer v names a category exactly when 0
        /// &lt;= v &lt;= 7. A cast from a larger integer still compiles and gives an unnamed value.
        /// </summary>
        ACCTCAT_TRANSFER = 7
    }

    [Guid("FFCF3647-CF87-11D3-90B4-00C04F37AA48")]
    public enum bbGLAcctTypes
    {
        /// <summary>
        /// As with the categories, 0 is both the enum default and the ALL member, so a field left
        /// unset selects every account type.
        /// </summary>
        ACCTTYPE_ALL = 0,
        ACCTTYPE_REGULAR = 1,
        ACCTTYPE_HEADING = 2,
        ACCTTYPE_TOTAL = 3
    }

    [Guid("F79FE701-EA3E-11D3-98C4-00902749CBBB")]
    public enum bbGlobalAttributeTypes
    {
        /// <summary>
        /// Numbering starts at 1, and each later member without an initializer takes the previous
        /// value plus one. GLTransaction is therefore 2, and SBOrganization, the seventeenth
        /// member, is 17.
        /// </summary>
        bbGlobalAttributeType_GLAccount = 1,
        bbGlobalAttributeType_GLTransaction,
        bbGlobalAttributeType_GLProject,
        bbGlobalAttributeType_APVendor,
        bbGlobalAttributeType_APInvoiceAndCreditMemo,
        bbGlobalAttributeType_APPurchaseOrder,
        /// <summary>
        /// TypeLibVar(64) sets TypeLibVarFlags.FHidden on this member in the exported type library.
        /// Its value, 7 from the implicit count, is unaffected.
        /// </summary>
        [TypeLibVar(64)] bbGlobalAttributeType_ARCustomer,
        bbGlobalAttributeType_ARDocument,
        bbGlobalAttributeType_FAAsset,
        bbGlobalAttributeType_FAAction,
        bbGlobalAttributeType_PYEmployee,
        bbGlobalAttributeType_PYAttend,
        bbGlobalAttributeType_PYEvent,
        bbGlobalAttributeType_PYAction,
        bbGlobalAttributeType_SBStudent,
        /// <summary>
        /// Hidden in the same way as ARCustomer. Its counted value is 16.
        /// </summary>
        [TypeLibVar(64)] bbGlobalAttributeType_SBParentGuardian,
        bbGlobalAttributeType_SBOrganization,
        /// <summary>
        /// The explicit 8 breaks the running count and equals ARDocument's counted value of 8. The
        /// two names compare equal, and Enum.GetName or ToString on 8 may return either one.
        /// </summary>
        bbGlobalAttributeType_SBTransaction = 8,
        /// <summary>
        /// Jumps to 19, leaving 18 without a member. The members after it count on from here, so
        /// APAction is 20 and EAClass, at the end of the run, is 38.
        /// </summary>
        bbGlobalAttributeType_GLAction = 19,
        bbGlobalAttributeType_APAction,
        bbGlobalAttributeType_FAAssetInventory,
        bbGlobalAttributeType_ARClient,
        bbGlobalAttributeType_ARAction,
        bbGlobalAttributeType_ARProductAndBillingItem,
        bbGlobalAttributeType_Product,
        bbGlobalAttributeType_APRequisition,
        bbGlobalAttributeType_EAStudent,
        bbGlobalAttributeType_EAFacultyStaff,
        bbGlobalAttributeType_EAOrganization,
        bbGlobalAttributeType_EAAction,
        bbGlobalAttributeType_EACourse,
        bbGlobalAttributeType_EARoom,
        bbGlobalAttributeType_EAApplicant,
        bbGlobalAttributeType_EAIndividual,
        bbGlobalAttributeType_EAFinancialAid,
        bbGlobalAttributeType_EAEducation,
        bbGlobalAttributeType_EAAddress,
        bbGlobalAttributeType_EAClass,
        /// <summary>
        /// From here every member has an explicit value, mostly in hex. 0x12F is 303, then the list
        /// skips to 0x135 (309). From 0x137 (311) the values run without gaps up to 0x143 (323).
        /// </summary>
        bbGlobalAttributeType_PY7Position = 0x12F,
        bbGlobalAttributeType_PY7CompType = 0x135,
        bbGlobalAttributeType_PY7Distribution = 0x137,
        bbGlobalAttributeType_PYCompensationAttribute = 0x138,
        bbGlobalAttributeType_PY7Flex = 0x139,
        bbGlobalAttributeType_SBIndividual = 0x13A,
        bbGlobalAttributeType_SBBillingItem = 0x13B,
        bbGlobalAttributeType_SBAction = 0x13C,
        bbGlobalAttributeType_PY7TimeBatchDetail = 0x13D,
        bbGlobalAttributeType_GLGrant = 0x13E,
        bbGlobalAttributeType_SBDocument = 0x13F,
        /// <summary>
        /// This value is written in decimal but equals 0x140. It fills the slot between SBDocument
        /// at 0x13F and EAStatusEnrollWizardSB at 0x141.
        /// </summary>
        bbGlobalAttributeType_EAStatusEnrollWizardRO = 320,
        bbGlobalAttributeType_EAStatusEnrollWizardSB = 0x141,
        bbGlobalAttributeType_EAStatusReenrollWizardAO = 0x142,
        bbGlobalAttributeType_ER2Distributions = 0x143
    }

    /// <summary>
    /// Every member has an explicit value, and the values are mostly not consecutive, so adding 1
    /// to a member usually gives no other member.
    /// </summary>
    [Guid("D8B5DA91-93BC-41BC-A653-E7F4985507F5")]
    public enum bbImageConstants
    {
        bbImage_Copy = 0x68,
        /// <summary>
        /// This value is decimal 110 (0x6E), between Copy at 0x68 (104) and First at 0x7b (123).
        /// </summary>
        bbImage_Find = 110,
        /// <summary>
        /// First, Previous, Next and Last form the only consecutive run in this enum: 123, 124, 125
        /// and 126.
        /// </summary>
        bbImage_First = 0x7b,
        bbImage_Previous = 0x7c,
        bbImage_Next = 0x7d,
        bbImage_Last = 0x7e,
        bbImage_Refresh = 0x9d,
        bbImage_DuplicateSearch = 0xa7,
        bbImage_ClearAll = 0xdb,
        bbImage_AddToFavorites = 0xea,
        bbImage_Filters = 0xfb
    }

    [Guid("1D934F11-D5C0-11D3-90BA-00C04F37AA48")]
    public enum bbImportExceptionCodes
    {
        /// <summary>
        /// Codes run from 1 to 4 with no zero member, so default(bbImportExceptionCodes) is an
        /// unnamed 0.
        /// </summary>
        bbImx_Exception1 = 1,
        bbImx_Exception2 = 2,
        bbImx_Exception3 = 3,
        bbImx_ExceptionEtc = 4
    }

    [Guid("1D934F12-D5C0-11D3-90BA-00C04F37AA48")]
    public enum bbImportTypes
    {
        /// <summary>
        /// Numbering starts at 1 with no zero member, and the literals mix bases. From 30 upward,
        /// multiples of ten are written in decimal and the rest in hex, for example 30, then 0x1f
        /// (31) and 0x20 (32).
        /// </summary>
        bbImportType_GL_ACCOUNT = 1,
        bbImportType_GL_ACCOUNTCODE = 2,
        bbImportType_GL_PROJECTS = 3,
        bbImportType_GL_TRANSACTIONS = 4,
        bbImportType_GL_FUND = 5,
        bbImportType_GL_ACCOUNTCODEATTRIB = 6,
        bbImportType_GL_ACCOUNTATTRIB = 7,
        bbImportType_GL_ACCOUNTNOTES = 8,
        bbImportType_GL_ACCOUNTBUDGET = 9,
        bbImportType_GL_ACCOUNTDEFAULTTRANSACTIONCODES = 10,
        bbImportType_PRODUCTS = 11,
        bbImportType_AP_VENDOR = 12,
        bbImportType_AP_INVOICE = 13,
        bbImportType_AP_CREDITMEMO = 14,
        bbImportType_AP_RECURRINGINVOICE = 15,
        bbImportType_AP_PURCHASEORDER = 16,
        bbImportType_AP_RECEIPT = 17,
        bbImportType_ADJUSTMENT = 18,
        bbImportType_AP_LINEITEM = 19,
        bbImportType_GL_PROJECTATTRIB = 20,
        bbImportType_GL_PROJECTACTIONS = 21,
        bbImportType_GL_PROJECTNOTES = 22,
        bbImportType_AP_VENDORATTRIB = 23,
        bbImportType_AP_VENDORACTIONS = 24,
        bbImportType_AP_VENDORNOTES = 25,
        bbImportType_AP_INVOICEATTRIB = 26,
        bbImportType_AP_INVOICENOTES = 27,
        bbImportType_AP_RECINVOICEATTRIB = 28,
        bbImportType_AP_RECINVOICENOTES = 29,
        bbImportType_AP_CREDITMEMOATTRIB = 30,
        /// <summary>
        /// 0x1f is 31, so the count continues directly after the decimal 30 above.
        /// </summary>
        bbImportType_AP_CREDITMEMONOTES = 0x1f,
        bbImportType_AP_PURCHASEORDERATTRIB = 0x20,
        bbImportType_AP_PURCHASEORDERNOTES = 0x21,
        bbImportType_GL_PROJECTBUDGET = 0x22,
        bbImportType_FA_ASSET = 0x23,
        bbImportType_FA_TRANSACTION = 0x24,
        bbImportType_FA_ASSETATTRIB = 0x25,
        bbImportType_FA_ASSETACTIONS = 0x26,
        bbImportType_FA_ASSETLOCATION = 0x27,
        bbImportType_FA_ASSETNOTES = 40,
        bbImportType_CODETABLES = 0x29,
        bbImportType_TABLEENTRIES = 0x2a,
        bbImportType_AR_CLIENT = 0x2b,
        bbImportType_AR_CHARGE = 0x2c,
        bbImportType_AR_CLIENTATTRIBUTES = 0x2d,
        bbImportType_AR_CLIENTNOTES = 0x2e,
        bbImportType_AR_CLIENTACTIONS = 0x2f,
        bbImportType_AR_CREDIT = 0x30,
        bbImportType_AR_BI_FlatRate = 0x31,
        bbImportType_AR_BI_Product = 50,
        bbImportType_AR_BI_PerUsage = 0x33,
        bbImportType_AR_BI_Refund = 0x34,
        bbImportType_AR_BI_Prepayment = 0x35,
        bbImportType_AR_BI_FinanceCharge = 0x36,
        bbImportType_AR_BI_SalesTax = 0x37,
        bbImportType_AR_CREDIT_ATTRIBUTES = 0x38,
        bbImportType_AR_CHARGE_ATTRIBUTES = 0x39,
        bbImportType_AR_INVOICE = 0x3a,
        bbImportType_AR_REFUND = 0x3b,
        bbImportType_AR_REFUND_ATTRIBUTES = 60,
        bbImportType_AR_PAYMENT = 0x3d,
        bbImportType_AR_RECURRINGINVOICE = 0x3e,
        /// <summary>
        /// 0x3f is 63. No member has 64 (0x40), so the next entry jumps to 0x41 (65).
        /// </summary>
        bbImportType_AR_INVOICELINEITEMS = 0x3f,
        bbImportType_AR_INVOICE_ATTRIBUTES = 0x41,
        /// <summary>
        /// This member is declared before the line-items member but holds the higher value, 0x43
        /// (67) against 0x42 (66). Declaration order does not follow numeric order here.
        /// </summary>
        bbImportType_AR_RECURRINGINVOICE_ATTRIBUTES = 0x43,
        bbImportType_AR_RECURRINGINVOICE_LINEITEMS = 0x42,
        /// <summary>
        /// The value 70 follows 0x43 (67), leaving 68 and 69 without members.
        /// </summary>
        bbImportType_AR_CLIENTRELATIONSHIPS = 70,
        bbImportType_AR_CLIENTSTATEMENTS = 0x47,
        bbImportType_AR_CLIENTPAYERS = 0x48,
        bbImportType_CR_PAYMENT = 0x49,
        bbImportType_AP_REQUISITION = 0x4a,
        bbImportType_AP_REQUISITIONLINEITEMS = 0x4b,
        bbImportType_AP_REQUISITIONATTRIBUTES = 0x4c,
        bbImportType_AP_REQUISITIONNOTES = 0x4d,
        bbImportType_EA_STUDENT = 0x4e,
        bbImportType_EA_STUDENT_ENROLLMENTS = 0x4f,
        bbImportType_EA_STUDENT_CARINFO = 80,
        bbImportType_EA_STUDENT_ADDRESSES = 0x51,
        bbImportType_EA_STUDENT_SALUTATIONS = 0x52,
        bbImportType_EA_STUDENT_LOCKERS = 0x53,
        bbImportType_EA_STUDENT_RELATIONSHIPS = 0x54,
        bbImportType_EA_STUDENT_FINANCIALAID = 0x55,
        bbImportType_EA_STUDENT_EDUCATION = 0x56,
        bbImportType_EA_STUDENT_TESTS = 0x57,
        bbImportType_EA_STUDENT_MEDICAL = 0x58,
        bbImportType_EA_STUDENT_ACTIONS = 0x59,
        bbImportType_EA_STUDENT_ATTRIBUTES = 90,
        bbImportType_EA_STUDENT_NOTES = 0x5b,
        bbImportType_EA_STUDENT_ACTIVITIES = 0x5c,
        bbImportType_EA_STUDENT_CONDUCTS = 0x5d,
        bbImportType_EA_APPLICANT = 0x5e,
        bbImportType_EA_APPLICANT_OTHERSCHOOLSAPPLIEDTO = 0x5f,
        bbImportType_EA_APPLICANT_APPLICATIONS = 0x60,
        bbImportType_EA_APPLICANT_ADDRESSES = 0x61,
        bbImportType_EA_APPLICANT_SALUTATIONS = 0x62,
        bbImportType_EA_APPLICANT_RELATIONSHIPS = 0x63,
        bbImportType_EA_APPLICANT_CHECKLISTS = 100,
        bbImportType_EA_APPLICANT_FINANCIALAID = 0x65,
        bbImportType_EA_APPLICANT_EDUCATION = 0x66,
        bbImportType_EA_APPLICANT_TESTS = 0x67,
        bbImportType_EA_APPLICANT_MEDICAL = 0x68,
        bbImportType_EA_APPLICANT_ACTIONS = 0x69,
        bbImportType_EA_APPLICANT_ATTRIBUTES = 0x6a,
        bbImportType_EA_APPLICANT_NOTES = 0x6b,
        bbImportType_EA_APPLICANT_ACTIVITIES = 0x6c,
        bbImportType_EA_APPLICANT_STATUSLOGS = 0x6d,
        bbImportType_EA_FACULTY = 110,
        bbImportType_EA_FACULTY_NOTES = 0x6f,
        bbImportType_EA_FACULTY_ATTRIBUTES = 0x70,
        bbImportType_EA_FACULTY_ACTIONS = 0x71,
        bbImportType_EA_FACULTY_RESTRICTIONS = 0x72,
        bbImportType_EA_FACULTY_CERTIFICATIONS = 0x73,
        bbImportType_EA_FACULTY_EDUCATIONS = 0x74,
        bbImportType_EA_FACULTY_DEPARTMENTS = 0x75,
        bbImportType_EA_FACULTY_ADDRESSES = 0x76,
        bbImportType_EA_INDIVIDUAL = 0x77,
        bbImportType_EA_INDIVIDUAL_ATTRIBUTES = 120,
        bbImportType_EA_INDIVIDUAL_NOTES = 0x79,
        bbImportType_EA_INDIVIDUAL_ACTIONS = 0x7a,
        bbImportType_EA_ORGANIZATION = 0x7b,
        bbImportType_EA_ORGANIZATION_ATTRIBUTES = 0x7c,
        bbImportType_EA_ORGANIZATION_NOTES = 0x7d,
        bbImportType_EA_ORGANIZATION_ACTIONS = 0x7e,
        bbImportType_EA_ROOM = 0x7f,
        bbImportType_EA_ROOM_ATTRIBUTES = 0x80,
        bbImportType_EA_ROOM_RESTRICTIONS = 0x81,
        bbImportType_EA_COURSES = 130,
        bbImportType_EA_CLASS = 0x83,
        bbImportType_EA_ORGANIZATION_RELATIONSHIPS = 0x84,
        bbImportType_EA_INDIVIDUAL_RELATIONSHIPS = 0x85,
        bbImportType_EA_STUDENT_REQUESTS = 0x86,
        bbImportType_EA_STUDENT_SESSIONS = 0x87,
        bbImportType_EA_STUDENT_ATTENDANCEBYDAY = 0x88,
        bbImportType_EA_STUDENT_ATTENDANCEBYCLASS = 0x89,
        bbImportType_EA_CLASS_ATTRIBUTES = 0x8a,
        bbImportType_EA_STUDENT_PROMOTIONSUMMARIES = 0x8b,
        bbImportType_EA_FACULTY_RELATIONSHIPS = 140,
        bbImportType_EA_FACULTY_STUDENTEXCEPTIONS = 0x8d,
        bbImportType_EA_FACULTY_SCHOOLS = 0x8e,
        bbImportType_EA_FACULTY_CONDUCTITEMS = 0x8f,
        bbImportType_EA_FACULTY_COURSES = 0x90,
        bbImportType_PY_POSITION = 0x91,
        bbImportType_PY_POSITIONATTRIB = 0x92,
        bbImportType_PY_POSITIONNOTES = 0x93,
        bbImportType_EA_INDIVIDUAL_ADDRESSES = 0x94,
        bbImportType_EA_ORGANIZATION_ADDRESSES = 0x95,
        bbImportType_EA_COURSE_RESTRICTIONS = 150,
        bbImportType_EA_COURSE_FACULTYRESOURCES = 0x97,
        bbImportType_EA_COURSE_ROOMRESOURCES = 0x98,
        bbImportType_EA_COURSE_GRADINGINFO = 0x99,
        bbImportType_EA_COURSE_BILLING = 0x9a,
        bbImportType_EA_COURSE_ATTRIBUTES = 0x9b,
        bbImportType_EA_Actions = 0x9c,
        bbimportType_EA_CLASSTERMS = 0x9d,
        bbImportType_PY_PAYTYPE = 0x9e,
        bbImportType_PY_PAYTYPESCHEDULE = 0x9f,
        bbImportType_PY_PAYTYPELOCALCODE = 160,
        bbImportType_PY_PAYTYPEATTRIBUTES = 0xa1,
        bbImportType_PY_BENEFIT = 0xa2,
        bbImportType_PY_BENEFITCOMPSCHEDULE = 0xa3,
        bbImportType_PY_BENEFITCOMTYPESLOCALCODE = 0xa4,
        bbImportType_PY_BENEFITLINKDEDUCTION = 0xa5,
        bbImportType_PY_BENEFITRATEMATRIX = 0xa6,
        bbImportType_PY_BENEFITATTRIBUTES = 0xa7,
        bbImportType_PY_DEDUCTION = 0xa8,
        bbImportType_PY_DEDUCTIONCOMPSCHEDULE = 0xa9,
        bbImportType_PY_DEDUCTIONCOMTYPESLOCALCODE = 170,
        bbImportType_PY_DEDUCTIONRATEMATRIX = 0xab,
        bbImportType_PY_DEDUCTIONATTRIBUTES = 0xac,
        bbImportType_PY_DEPARTMENT = 0xad,
        bbImportType_PY_EVENTS = 0xae,
        bbImportType_PY_EMPLOYEES = 0xaf,
        bbImportType_PY_EMPLOYEEATTRIBUTE = 0xb0,
        bbImportType_PY_EMPLOYEENOTES = 0xb1,
        bbImportType_PY_EMPLOYEEACTIONS = 0xb2,
        bbImportType_PY_FLEXPLANDISB = 0xb3,
        bbImportType_PY_ATTENDANCERECORD = 180,
        bbImportType_PY_ATTENDANCEPLAN = 0xb5,
        bbImportType_PY_TIMEBATCH = 0xb6,
        bbImportType_PY_TIMEENTRY = 0xb7,
        bbImportType_PY_HISTORICENTRY = 0xb8,
        bbImportType_EA_GRADEIMPORT = 0xb9,
        bbImportType_GL_PROJECTRATES = 0xba,
        bbImportType_GL_PROJECTPOOLS = 0xbb,
        bbImportType_EA_GPA = 0xbc,
        bbImportType_EA_PERFORMANCE = 0xbd,
        bbImportType_EA_RANK = 190,
        bbImportType_SB_CHARGE = 0xbf,
        bbImportType_SB_CREDIT = 0xc0,
        bbImportType_SB_CREDIT_ATTRIBUTES = 0xc1,
        bbImportType_SB_CHARGE_ATTRIBUTES = 0xc2,
        bbImportType_SB_REFUND = 0xc3,
        bbImportType_SB_REFUND_ATTRIBUTES = 0xc4,
        bbImportType_SB_ADVANCEDEPOSIT = 0xc5,
        /// <summary>
        /// 0xc5 above is 197 and this value, 0xc7, is 199, so 198 has no member.
        /// </summary>
        bbImportType_SB_FINANCIALAID = 0xc7,
        bbImportType_SB_BILLINGSCHEDULE = 200,
        bbImportType_SB_ADVANCEDEPOSIT_ATTRIBUTES = 0xc9,
        bbImportType_SB_FINANCIALAID_ATTRIBUTES = 0xca,
        bbImportType_SB_BILLINGSCHEDULE_ATTRIBUTES = 0xcb,
        bbImportType_SB_RECORD = 0xcc,
        bbImportType_SB_RECORD_ADDRESSES = 0xcd,
        bbImportType_SB_RECORD_RELATIONSHIPS = 0xce,
        bbImportType_SB_RECORD_BILLCODES = 0xcf,
        bbImportType_SB_RECORD_DEFAULTSCHEDULES = 0xd0,
        bbImportType_SB_RECORD_DEFAULTPAYERS = 0xd1,
        bbImportType_SB_RECORD_STATEMENTS = 210,
        bbImportType_SB_RECORD_EFTBANKS = 0xd3,
        bbImportType_SB_RECORD_ACTIONS = 0xd4,
        bbImportType_SB_RECORD_ATTRIBUTES = 0xd5,
        bbImportType_SB_RECORD_NOTES = 0xd6,
        bbImportType_SB_PAYMENT = 0xd7,
        bbImportType_SB_BI_FlatRate = 0xd8,
        bbImportType_SB_BI_Product = 0xd9,
        bbImportType_SB_BI_PerUsage = 0xda,
        bbImportType_SB_BI_Refund = 0xdb,
        bbImportType_SB_BI_FinanceCharge = 220,
        bbImportType_SB_BI_SalesTax = 0xdd,
        bbImportType_SB_BI_AdvanceDeposit = 0xde,
        bbImportType_SB_BI_FinancialAid = 0xdf,
        bbImportType_SB_BI_TRP = 0xe0,
        bbImportType_SB_BI_AutoVaryAmountByGrade = 0xe1,
        bbImportType_SB_BI_AutoVaryAmountAndScheduleByGrade = 0xe2,
        bbImportType_SB_BI_AutoSingleAmountAndSchedule = 0xe3,
        bbImportType_SB_RECORD_AUTOPAYMENTS = 0xe4,
        bbImportType_GL_PROJECTTOTALBUDGET = 0xe5,
        bbImportType_GL_GRANTBUDGET = 230,
        bbImportType_GL_GRANTTOTALBUDGET = 0xe7,
        bbImportType_GL_ACCOUNTPERIODRANGEBUDGET = 0xe8,
        bbImportType_GL_PROJECTPERIODRANGEBUDGET = 0xe9,
        bbImportType_GL_GRANTPERIODRANGEBUDGET = 0xea,
        bbImportType_SB_RECORD_TAXYEARS = 0xeb,
        bbImportType_EA_STUDENT_WAITLISTS = 0xec,
        /// <summary>
        /// This value equals the last real member, 0xec (236), not the number of values. With 64,
        /// 68, 69 and 198 unused, 232 distinct values are named between 1 and 236. A loop from 1 to
        /// BBIMPORTTYPECOUNT inclusive therefore reaches every import type but also the four unused
        /// values. Because it shares 236 with EA_STUDENT_WAITLISTS, Enum.GetName on 236 may return
        /// either name.
        /// </summary>
        BBIMPORTTYPECOUNT = 0xec
    }

    [Guid("FFCF3635-CF87-11D3-90B4-00C04F37AA48")]
    public enum bbInstalledCountries
    {
        /// <summary>
        /// Numbering starts at 1, so a default-initialized value is 0, which matches none of the
        /// six countries.
        /// </summary>
        CTY_USA = 1,
        CTY_UK = 2,
        CTY_CANADA = 3,
        CTY_AUSTRALIA = 4,
        CTY_NEWZEALAND = 5,
        CTY_SPAIN = 6
    }

    [Guid("714C24E0-0BF2-11D5-A6C5-00C04F20D3C5")]
    public enum bbKeyIndicator
    {
        /// <summary>
        /// Only 1 and 2 are named. A cast from any other integer, including the default 0, still
        /// gives a bbKeyIndicator that matches neither member.
        /// </summary>
        bbki_ORG = 1,
        bbki_INDIVIDUAL = 2
    }

    [Guid("D463D880-F187-11D4-9214-00C04F37D1AC")]
    public enum bbMICRTypes
    {
        /// <summary>
        /// Only 1 and 2 are named here too, so a zero or unset value is neither Check nor Bank.
        /// </summary>
        bbMICRType_Check = 1,
        bbMICRType_Bank = 2
    }

    [Guid("A5EE8B5B-D289-11D3-90B6-00C04F37AA48")]
    public enum bbMediaRecordTypes
    {
        /// <summary>
        /// Values are numbered implicitly from 1, each one more than the member before it.
        /// PY7Position is therefore 10 and GLGrant, the last member, is 15.
        /// </summary>
        bbMediaType_PYEmployee = 1,
        bbMediaType_GLProject,
        bbMediaType_APVendor,
        bbMediaType_FAAsset,
        bbMediaType_ARClient,
        bbMediaType_EARecord,
        bbMediaType_EAFaculty,
        bbMediaType_EAEducation,
        bbMediaType_EAIndividual,
        bbMediaType_PY7Position,
        bbMediaType_PY7EmployeeEvent,
        bbMediaType_SBStudent,
        bbMediaType_SBIndividual,
        bbMediaType_SBOrganization,
        bbMediaType_GLGrant
    }
}
