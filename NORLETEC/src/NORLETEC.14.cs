/*
 * Declares COM-visible enumerations that give fixed integer codes to SB security options, security
 * sector types, shared security modules and options, distribution validation rules, statement
 * children and rules, and the static local tables of several processes. There are no methods and
 * no state; each type is a set of named constants. Every enum carries a GuidAttribute, so its
 * identity in an exported type library stays the same across builds. Enum constants are compiled
 * into consuming assemblies as plain numbers. Changing a value here therefore changes its meaning
 * for callers built against the old number, and removing or renaming a member breaks those callers
 * at compile time.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Numeric codes for the SB security options. Most areas use a block of ten: a ...Records
    /// member sits on the round number, the item itself sits one above it, and its sub-options
    /// follow. For example, SBChargeRecords is 20, SBCharge is 21 and the Charge sub-options are 23
    /// to 27. Options added to an area later sit far outside its block, so numeric order does not
    /// follow area order.
    /// </summary>
    [Guid("67A5BE59-920A-4F3D-9AFF-C9585D3389C8")]
    public enum ESecuritySBOptions
    {
        
        /// <summary>
        /// Zero is both this member and the default value of the enum type, so an unassigned field
        /// of this type reads as secOption_SBAll.
        /// </summary>
        secOption_SBAll = 0,
        
        /// <summary>
        /// SBStudentRecords at 1 and SBStudent at 2 do not follow the round-number pattern of the
        /// later blocks. Student sub-options run from 3 to 19 and continue at 270, 271 and 290 to
        /// 292.
        /// </summary>
        secOption_SBStudentRecords = 1,
        
        secOption_SBStudent = 2,
        
        secOption_SBStudent_Activity = 3,
        
        secOption_SBStudent_Addresses = 4,
        
        secOption_SBStudent_Payers = 5,
        
        secOption_SBStudent_Statements = 6,
        
        secOption_SBStudent_RelationShips = 7,
        
        secOption_SBStudent_Attributes = 8,
        
        secOption_SBStudent_Notes = 9,
        
        secOption_SBStudent_Actions = 10,
        
        secOption_SBStudent_Media = 11,
        
        secOption_SBStudent_HistoryOfChanges = 12,
        
        secOption_SBStudent_AutomaticPayments = 13,
        
        secOption_SBStudent_AddSals = 14,
        
        secOption_SBStudent_EFTBanks = 15,
        
        secOption_SBStudent_Photo = 16,
        
        secOption_SBStudent_RelationshipTree = 17,
        
        secOption_SBStudent_GenerateTransactions = 18,
        
        secOption_SBStudent_BillCodes = 19,
        
        secOption_SBChargeRecords = 20,
        
        secOption_SBCharge = 21,
        
        /// <summary>
        /// Value 22 is skipped, so no member sits between SBCharge and its Adjustments option.
        /// Casting 22 to this type yields an unnamed value, for which Enum.IsDefined returns false.
        /// </summary>
        secOption_SBCharge_Adjustments = 23,
        
        secOption_SBCharge_CalcFinanceLateCharge = 24,
        
        secOption_SBCharge_NotesAttributes = 25,
        
        secOption_SBCharge_ReverseAsCredit = 26,
        
        secOption_SBCharge_HiddenOnStatements = 27,
        
        /// <summary>
        /// LineItem leaves 32 and 34 unused, and other blocks have gaps too, such as Invoice 42 and
        /// Refund 132, 133 and 135. C# accepts two members with the same value without any warning,
        /// so a new member must take a number that no other member already uses.
        /// </summary>
        secOption_SBLineItemRecords = 30,
        
        secOption_SBLineItem = 31,
        
        secOption_SBLineItem_Adjustments = 33,
        
        secOption_SBLineItem_Notes = 35,
        
        secOption_SBLineItem_MiscEntry = 36,
        
        secOption_SBInvoiceRecords = 40,
        
        secOption_SBInvoice = 41,
        
        secOption_SBInvoice_PaymentsCredits = 43,
        
        secOption_SBInvoice_NotesAttributes = 44,
        
        secOption_SBInvoice_ReverseEntireInvoice = 45,
        
        secOption_SBMailTypes = 50,
        
        secOption_SBMailNames = 51,
        
        secOption_SBNotes = 55,
        
        secOption_SBNotePadType = 56,
        
        secOption_SBQuery_AdditionalROFields = 59,
        
        secOption_SBQuery = 60,
        
        secOption_SBDeleteUserTables = 61,
        
        secOption_SBReportTypes = 65,
        
        secOption_SBReportNames = 66,
        
        /// <summary>
        /// Configuration options run from 70 to 89 and continue at 274, 275, 335, 340 to 348, 370
        /// and 371. Several have a _VAED counterpart with its own number, and the pairs are not
        /// always adjacent: BillingItems is 79 with BillingItems_VAED at 80, but Terms is 72 with
        /// Terms_VAED at 83.
        /// </summary>
        secOption_SBConfig = 70,
        
        secOption_SBConfig_General = 71,
        
        secOption_SBConfig_Terms = 72,
        
        secOption_SBConfig_Attributes = 73,
        
        secOption_SBConfig_AgingInformation = 74,
        
        secOption_SBConfig_BusRules = 75,
        
        secOption_SBConfig_Tables = 76,
        
        secOption_SBConfig_Fields = 77,
        
        secOption_SBConfig_Distribution = 78,
        
        secOption_SBConfig_BillingItems = 79,
        
        secOption_SBConfig_BillingItems_VAED = 80,
        
        secOption_SBConfig_PostingInfo = 81,
        
        secOption_SBConfig_DefaultAccounts = 82,
        
        secOption_SBConfig_Terms_VAED = 83,
        
        secOption_SBConfig_Salutations = 84,
        
        secOption_SBConfig_Aging_VAED = 85,
        
        secOption_SBConfig_StatementInfo = 87,
        
        secOption_SBConfig_Schedules = 89,
        
        /// <summary>
        /// The Admin options fill 90 to 108 with no gaps. Since 108 runs past the end of its block
        /// and RecurringInvoice starts at 110, 109 is the only free number between them.
        /// </summary>
        secOption_SBAdmin_SystemStats = 90,
        
        secOption_SBAdmin_Import = 91,
        
        secOption_SBAdmin_GlobalAdd = 92,
        
        secOption_SBAdmin_GlobalChange = 93,
        
        secOption_SBAdmin_GlobalDelete = 94,
        
        secOption_SBAdmin_Post = 95,
        
        secOption_SBAdmin_CheckForDupes = 96,
        
        secOption_SBAdmin_MergeRecords = 97,
        
        secOption_SBAdmin_PromoteStudents = 98,
        
        secOption_SBAdmin_CreateAutomaticPayments = 99,
        
        secOption_SBAdmin_ManageBillingGroups = 100,
        
        secOption_SBAdmin_GenerateTransactions = 101,
        
        secOption_SBAdmin_TuitionManagementService = 102,
        
        secOption_SBAdmin_CreateFinAidSchedules = 103,
        
        secOption_SBAdmin_StatusWizards = 104,
        
        secOption_SBAdmin_GlobalAddHolds = 105,
        
        secOption_SBAdmin_Generate1098TParameters = 106,
        
        secOption_SBAdmin_FinAidIntegration = 107,
        
        secOption_SBAdmin_GloballyDeleteTransactions = 108,
        
        secOption_SBRecurringInvoiceRecords = 110,
        
        secOption_SBRecurringInvoice = 111,
        
        secOption_SBRecurringInvoice_InvoiceSchedule = 112,
        
        secOption_SBRecurringInvoice_NotesAttributes = 113,
        
        secOption_SBRecurringInvoice_GenerateInvoices = 114,
        
        secOption_SBRecurringInvoice_MiscEntry = 115,
        
        /// <summary>
        /// Credit uses 120 to 124, 127 and 128, and leaves 125 and 126 unused. Its later options
        /// are AddEditMiscEntries at 273 and ShowCRColumn at 277.
        /// </summary>
        secOption_SBCreditRecords = 120,
        
        secOption_SBCredit = 121,
        
        secOption_SBCredit_Adjustments = 122,
        
        secOption_SBCredit_NotesAttributes = 123,
        
        secOption_SBCredit_HiddenOnStatements = 124,
        
        secOption_SBCredit_AppliedTo = 127,
        
        secOption_SBCredit_CalcFinAndLateCharges = 128,
        
        secOption_SBRefundRecords = 130,
        
        secOption_SBRefund = 131,
        
        secOption_SBRefund_Adjustments = 134,
        
        secOption_SBRefund_NotesAttributes = 136,
        
        secOption_SBRefund_CreateRefundCheck = 137,
        
        secOption_SBRefund_ViewRefundCheck = 138,
        
        secOption_SBRefund_AddEditMiscEntries = 139,
        
        secOption_SBDepositRecords = 140,
        
        secOption_SBDeposit = 141,
        
        secOption_SBDeposit_Defaults = 142,
        
        secOption_SBDeposit_Receipts = 143,
        
        secOption_SBDeposit_VoidDeposit = 144,
        
        /// <summary>
        /// Payment uses every number from 150 to 159, so its block of ten has no room left for
        /// another Payment option.
        /// </summary>
        secOption_SBPaymentRecords = 150,
        
        secOption_SBPayment = 151,
        
        secOption_SBPayment_Details = 152,
        
        secOption_SBPayment_NotesAttributes = 153,
        
        secOption_SBPayment_Adjustments = 154,
        
        secOption_SBPayment_VoidPayment = 155,
        
        secOption_SBPayment_Redistribute = 156,
        
        secOption_SBPayment_MiscEntries = 157,
        
        secOption_SBPayment_CreateAutomaticPayments = 158,
        
        secOption_SBPayment_CreditCardDetails = 159,
        
        secOption_SBMiscComponentsRecords = 160,
        
        secOption_SBMiscComponents = 161,
        
        secOption_SBMiscComponents_NotesAttributes = 162,
        
        secOption_SBMiscComponents_Adjustments = 163,
        
        secOption_SBMiscComponents_MiscEntries = 164,
        
        secOption_SBReturnRecords = 170,
        
        secOption_SBReturn = 171,
        
        secOption_SBReturn_NotesAttributes = 172,
        
        secOption_SBReturnLineItemRecords = 175,
        
        secOption_SBReturnLineItem = 176,
        
        secOption_SBReturnLineItem_Adjustments = 177,
        
        secOption_SBReturnLineItem_Notes = 179,
        
        secOption_SBReturnLineItem_MiscEntry = 180,
        
        secOption_SBApplication = 190,
        
        secOption_SBApplication_Edit = 191,
        
        secOption_SBOrganizationRecords = 200,
        
        secOption_SBOrganization = 201,
        
        secOption_SBOrganization_Addresses = 202,
        
        secOption_SBOrganization_Relationships = 203,
        
        secOption_SBOrganization_Attributes = 204,
        
        secOption_SBOrganization_Notes = 205,
        
        secOption_SBOrganization_Actions = 206,
        
        secOption_SBOrganization_Payer = 207,
        
        secOption_SBOrganization_Statements = 208,
        
        secOption_SBOrganization_AutomaticPayments = 209,
        
        /// <summary>
        /// Individual runs from 210 to 229, two full blocks of ten, and continues at 280 to 282.
        /// AdvanceDeposit therefore starts at 230 rather than 220.
        /// </summary>
        secOption_SBIndividualRecords = 210,
        
        secOption_SBIndividual = 211,
        
        secOption_SBIndividual_Address = 212,
        
        secOption_SBIndividual_AddSals = 213,
        
        secOption_SBIndividual_Relationships = 214,
        
        secOption_SBIndividual_Attributes = 215,
        
        secOption_SBIndividual_Notes = 216,
        
        secOption_SBIndividual_Actions = 217,
        
        secOption_SBIndividual_OnlinePassword = 218,
        
        secOption_SBIndividual_Media = 219,
        
        secOption_SBIndividual_Payer = 220,
        
        secOption_SBIndividual_Statements = 221,
        
        secOption_SBIndividual_AutomaticPayments = 222,
        
        secOption_SBIndividual_DefaultSchedule = 223,
        
        secOption_SBIndividual_EFTBanks = 224,
        
        secOption_SBIndividual_History = 225,
        
        secOption_SBIndividual_Photo = 226,
        
        secOption_SBIndividual_RelationshipTree = 227,
        
        secOption_SBIndividual_GenerateTransactions = 228,
        
        secOption_SBIndividual_BillCodes = 229,
        
        /// <summary>
        /// AdvanceDeposit runs from 230 to 240 with 237 unused. Its last member, 240, sits on a
        /// round number that other areas use for a Records member.
        /// </summary>
        secOption_SBAdvanceDepositRecords = 230,
        
        secOption_SBAdvanceDeposit = 231,
        
        secOption_SBAdvanceDeposit_DefaultGLDistribution = 232,
        
        secOption_SBAdvanceDeposit_Schedule = 233,
        
        secOption_SBAdvanceDeposit_ApplyTo = 234,
        
        secOption_SBAdvanceDeposit_PaymentsCredits = 235,
        
        secOption_SBAdvanceDeposit_NotesAttributes = 236,
        
        /// <summary>
        /// These three members are spelled with a lowercase "secoption_" prefix. C# identifiers are
        /// case-sensitive, so source references must match this exact spelling. Enum.Parse with the
        /// "secOption_" spelling fails unless ignoreCase is true.
        /// </summary>
        secoption_SBAdvanceDeposit_ShowCRColumn = 238,
        
        secoption_SBAdvanceDeposit_AddEditMiscEntries = 239,
        
        secoption_SBAdvanceDeposit_HiddenOnStatements = 240,
        
        /// <summary>
        /// Further Organization options, 250 to 258, continuing the Organization block that runs
        /// from 200 to 209.
        /// </summary>
        secOption_SBOrganization_DefaultSchedule = 250,
        
        secOption_SBOrganization_History = 251,
        
        secOption_SBOrganization_EFTBanks = 252,
        
        secOption_SBOrganization_RelationshipTree = 253,
        
        secOption_SBOrganization_GenerateTransactions = 254,
        
        secOption_SBOrganization_Media = 255,
        
        secOption_SBOrganization_Activity = 256,
        
        secOption_SBOrganization_BillCodes = 257,
        
        secOption_SBOrganization_CreateAutomaticPayments = 258,
        
        secOption_SBFinancialAidRecords = 260,
        
        secOption_SBFinancialAid = 261,
        
        secOption_SBFinancialAid_DefaultGLDistribution = 262,
        
        secOption_SBFinancialAid_Schedule = 263,
        
        secOption_SBFinancialAid_ApplyTo = 264,
        
        secOption_SBFinancialAid_NotesAttributes = 265,
        
        secOption_SBFinancialAid_GenerateCredits = 266,
        
        /// <summary>
        /// The range 270 to 292 collects later sub-options for Student, Charge, Credit, Config and
        /// Individual, interleaved by number rather than grouped by area.
        /// </summary>
        secOption_SBStudent_DefaultSchedule = 270,
        
        secOption_SBStudent_FinancialAid = 271,
        
        secOption_SBCharge_AddEditMiscEntries = 272,
        
        secOption_SBCredit_AddEditMiscEntries = 273,
        
        secOption_SBConfig_PromotionSchedule = 274,
        
        secOption_SBConfig_PromotionSchedule_VAED = 275,
        
        secOption_SBCharge_ShowDRColumn = 276,
        
        secOption_SBCredit_ShowCRColumn = 277,
        
        secOption_SBIndividual_Activity = 280,
        
        secOption_SBIndividual_CreateAutomaticPayments = 281,
        
        secOption_SBIndividual_ConvertToStudent = 282,
        
        secOption_SBStudent_CreateAutomaticPayments = 290,
        
        secOption_SBStudent_HoldCodes = 291,
        
        secOption_SBStudent_TaxYears = 292,
        
        /// <summary>
        /// The Dashboard options take 300 to 306. The last one, SBDashboard_SBQuery, has a
        /// different number from SBQuery at 60.
        /// </summary>
        secOption_SBDashboard_TopPayers = 300,
        
        secOption_SBDashboard_AgedAccountsReceivable = 301,
        
        secOption_SBDashboard_CashReceiptsAnalysis = 302,
        
        secOption_SBDashboard_RevenueAnalysis = 303,
        
        secOption_SBDashboard_ServiceSalesAnalysis = 304,
        
        secOption_SBDashboard_ServiceSalesTrend = 305,
        
        secOption_SBDashboard_SBQuery = 306,
        
        /// <summary>
        /// BillingSchedule repeats the layout of FinancialAid at 260 and AdvanceDeposit at 230. In
        /// each, DefaultGLDistribution sits two above the Records member and Schedule sits three
        /// above it.
        /// </summary>
        secOption_SBBillingScheduleRecords = 320,
        
        secOption_SBBillingSchedule = 321,
        
        secOption_SBBillingSchedule_DefaultGLDistribution = 322,
        
        secOption_SBBillingSchedule_Schedule = 323,
        
        secOption_SBBillingSchedule_Payers = 324,
        
        secOption_SBBillingSchedule_NotesAttributes = 325,
        
        secOption_SBBillingSchedule_GenerateCharges = 326,
        
        secOption_SBIntegration = 330,
        
        secOption_SBConfig_SchoolStoreManager = 335,
        
        secOption_SBConfig_Determinaton = 340,
        
        secOption_SBConfig_Determinaton_VAED = 341,
        
        secOption_SBConfig_ReversalSchedule = 342,
        
        secOption_SBConfig_ReversalSchedule_VAED = 343,
        
        secOption_SBConfig_ApplicationRestrictions = 344,
        
        secOption_SBConfig_ApplicationRestrictions_VAED = 345,
        
        /// <summary>
        /// HoldCodes_VAED at 346 has no plain HoldCodes member among the Config options. The only
        /// other HoldCodes member in this enum is SBStudent_HoldCodes at 291.
        /// </summary>
        secOption_SBConfig_HoldCodes_VAED = 346,
        
        secOption_SBConfig_DeferredPaymentPlans = 347,
        
        secOption_SBConfig_DeferredPaymentPlans_VAED = 348,
        
        secOption_SBCourseRecords = 360,
        
        secOption_SBCourse = 361,
        
        secOption_SBCourse_Billing = 362,
        
        secOption_SBConfig_BillingCycles = 370,
        
        /// <summary>
        /// BillingCycles and its _VAED counterpart are the highest codes in this enum. The trailing
        /// comma after the last member is valid C#.
        /// </summary>
        secOption_SBConfig_BillingCycles_VAED = 371,
    }
    
    /// <summary>
    /// Sector types are numbered 1 to 8 with no zero member. An unassigned field, or
    /// default(ESecuritySectorTypes), therefore holds 0, which matches no named sector.
    /// </summary>
    [Guid("4C811F51-D2A2-11D3-90B6-00C04F37AA48")]
    public enum ESecuritySectorTypes
    {
        
        SectorType_Record = 1,
        
        SectorType_Report = 2,
        
        SectorType_Mail = 3,
        
        SectorType_Query = 4,
        
        SectorType_AdminUtil = 5,
        
        SectorType_Configuration = 6,
        
        SectorType_CodeTable = 7,
        
        SectorType_BankAccount = 8,
    }
    
    /// <summary>
    /// Shared security modules are numbered 1 to 22 with no gaps. As with the sector types, the
    /// type's default value 0 has no name.
    /// </summary>
    [Guid("E26EED11-7517-11D4-930F-00C04F20D3F8")]
    public enum ESecuritySharedModules
    {
        
        secMod_Config = 1,
        
        secMod_SharedTables = 2,
        
        secMod_BankAccounts = 3,
        
        secMod_Security = 4,
        
        secMod_Signature = 5,
        
        secMod_Company = 6,
        
        secMod_VBA = 7,
        
        secMod_BankReports = 8,
        
        secMod_Admin = 9,
        
        secMod_Notes = 10,
        
        secMod_Queue = 11,
        
        secMod_Dashboard = 12,
        
        secMod_EducationAdministration = 13,
        
        secMod_NetSolutions = 14,
        
        secMod_Fast = 15,
        
        secMod_PersonalInfo = 16,
        
        /// <summary>
        /// TypeLibVar(64) is TypeLibVarFlags.FHidden, which marks the member as hidden in an
        /// exported type library. It stays an ordinary member in C#, with the value shown. Only
        /// modules 17 to 21 carry it; secMod_NetCommunity at 22 does not.
        /// </summary>
        [TypeLibVar(64)]
        secMod_XAPTranscripts = 17,
        
        [TypeLibVar(64)]
        secMod_1099Forms = 18,
        
        [TypeLibVar(64)]
        secMod_FederalTaxReports = 19,
        
        [TypeLibVar(64)]
        secMod_StateTaxReports = 20,
        
        [TypeLibVar(64)]
        secMod_TaxHistory = 21,
        
        secMod_NetCommunity = 22,
    }
    
    /// <summary>
    /// Shared option codes, numbered independently of ESecuritySBOptions. The same number can mean
    /// different options in the two enums, so only the enum type tells them apart. Zero is the
    /// all-options member and the type's default value.
    /// </summary>
    [Guid("E26EED12-7517-11D4-930F-00C04F20D3F8")]
    public enum ESecuritySharedOptions
    {
        
        secOption_SharedAll = 0,
        
        secOption_Config_Interfunds = 1,
        
        secOption_Config_International = 2,
        
        /// <summary>
        /// The Bank options take 3 to 8. Numbers 9 to 14, 16 and 17 are unused, and
        /// Admin_ValidateDB sits alone at 15.
        /// </summary>
        secOption_Bank_Account = 3,
        
        secOption_Bank_Payment = 4,
        
        secOption_Bank_Adjustment = 5,
        
        secOption_Bank_Deposit = 6,
        
        secOption_Bank_Notes = 7,
        
        secOption_Bank_ChangeHistory = 8,
        
        secOption_Admin_ValidateDB = 15,
        
        secOption_BankAccountList = 18,
        
        secOption_BankAccountList_BankName = 19,
        
        secOption_BankAccountInfo = 20,
        
        secOption_BankAccountInfo_BankAccount = 21,
        
        secOption_BankAccountInfo_PaymentInfo = 23,
        
        secOption_BankAccountInfo_DepositInfo = 24,
        
        secOption_BankAccountInfo_AdjustmentCategory = 25,
        
        secOption_BankAccountInfo_Notes = 26,
        
        secOption_BankAccountInfo_History = 27,
        
        secOption_BankAccountInfo_CreateRevAdjustment = 28,
        
        secOption_BankAccountInfo_ViewSummary = 29,
        
        secOption_BankAdminTasks = 30,
        
        secOption_BankAdminTasks_ChangeTranStatus = 31,
        
        secOption_BankAdminTasks_EditSignature = 32,
        
        secOption_BankAdminTasks_PurgeVoidedTran = 33,
        
        secOption_BankAdminTasks_ImportREFile = 34,
        
        /// <summary>
        /// The accounts payable options run from 35 to 48, with CreatePrintManualCheck and
        /// OneTimeCheck_MiscEntry added later at 63 and 64.
        /// </summary>
        secOption_BankAccountsPayable = 35,
        
        secOption_BankAP_ComputerCheck = 36,
        
        secOption_BankAP_BankDraft = 37,
        
        secOption_BankAP_EFT = 38,
        
        secOption_BankAP_OneTimeCheck = 39,
        
        secOption_BankAP_ManualCheck = 40,
        
        secOption_BankAP_CreatePayment = 41,
        
        secOption_BankAP_CreateOneTimeCheck = 42,
        
        secOption_BankAP_EditUnwrittenOneTimeCheck = 43,
        
        secOption_BankAP_CreatePrenoteAuthFile = 44,
        
        secOption_BankAP_CreateEFTFile = 45,
        
        secOption_BankAP_RenumberPayment = 46,
        
        secOption_BankAP_VoidSelectedPayment = 47,
        
        secOption_BankAP_VoidUnwrittenCheck = 48,
        
        /// <summary>
        /// The cash manager options run from 49 to 61, with 58 left unused.
        /// </summary>
        secOption_BankCashManager = 49,
        
        secOption_BankCM_DepositAdjustment = 50,
        
        secOption_BankCM_PaymentAdjustment = 51,
        
        secOption_BankCM_TransferAdjustment = 52,
        
        secOption_BankCM_CreateAdjustment = 53,
        
        secOption_BankCM_ReconcileBankAcct = 54,
        
        secOption_BankCM_ImportReconciliationFile = 55,
        
        secOption_BankCM_PostAdjustmentToGL = 56,
        
        secOption_BankCM_CreateEFTFile = 57,
        
        secOption_BankCM_ViewAccountBalance = 59,
        
        secOption_BankCM_ViewSummary = 60,
        
        secOption_BankCM_ViewReconciliationHistory = 61,
        
        secOption_SharedNotepadTypes = 62,
        
        secOption_BankAP_CreatePrintManualCheck = 63,
        
        secOption_BankAP_OneTimeCheck_MiscEntry = 64,
        
        /// <summary>
        /// BankReportTypes and BankReportNames use 65 and 66, the same numbers as SBReportTypes and
        /// SBReportNames in ESecuritySBOptions. 67 is unused in this enum.
        /// </summary>
        secOption_BankReportTypes = 65,
        
        secOption_BankReportNames = 66,
        
        secOption_Dashboard_TopUsers = 68,
        
        secOption_Dashboard_ActionReminders = 69,
        
        secOption_Queue_QueueService = 70,
        
        /// <summary>
        /// The ARCR options at 71, 72, 74 and 75 are interleaved with Dashboard_Sharing at 73, so
        /// the range 71 to 75 is not one contiguous group.
        /// </summary>
        secOption_BankARCR = 71,
        
        secOption_BankARCR_Deposit = 72,
        
        secOption_Dashboard_Sharing = 73,
        
        secOption_BankARCR_CreatePrenoteAuthFile = 74,
        
        secOption_BankARCR_CreateEFTFiles = 75,
        
        /// <summary>
        /// EA hold code and event options take 76 to 81. The next number, 82, is unused.
        /// </summary>
        secOption_EAHoldCodeName = 76,
        
        secOption_EAHoldCodeNameList = 77,
        
        secOption_EAHoldCodeRecords = 78,
        
        secOption_EAHoldCodes = 79,
        
        secOption_EAEventRecords = 80,
        
        secOption_EAEvents = 81,
        
        /// <summary>
        /// The payroll options repeat the accounts payable members in the same order, 48 higher.
        /// For example, BankAP_ComputerCheck 36 plus 48 gives BankPY_ComputerCheck 84, and
        /// BankAccountsPayable 35 maps to BankPayroll 83.
        /// </summary>
        secOption_BankPayroll = 83,
        
        secOption_BankPY_ComputerCheck = 84,
        
        secOption_BankPY_BankDraft = 85,
        
        secOption_BankPY_EFT = 86,
        
        secOption_BankPY_OneTimeCheck = 87,
        
        secOption_BankPY_ManualCheck = 88,
        
        secOption_BankPY_CreatePayment = 89,
        
        secOption_BankPY_CreateOneTimeCheck = 90,
        
        secOption_BankPY_EditUnwrittenOneTimeCheck = 91,
        
        secOption_BankPY_CreatePrenoteAuthFile = 92,
        
        secOption_BankPY_CreateEFTFile = 93,
        
        secOption_BankPY_RenumberPayment = 94,
        
        secOption_BankPY_VoidSelectedPayment = 95,
        
        secOption_BankPY_VoidUnwrittenCheck = 96,
        
        /// <summary>
        /// The 48 offset does not hold for the two later payroll members.
        /// BankAP_CreatePrintManualCheck is 63 but this member is 97, a difference of 34, and the
        /// MiscEntry pair is 64 and 98.
        /// </summary>
        secOption_BankPY_CreatePrintManualCheck = 97,
        
        secOption_BankPY_OneTimeCheck_MiscEntry = 98,
        
        /// <summary>
        /// CreatePrenoteAuthFile is 110, one below its BankSB parent at 111, so here a sub-option
        /// has a lower number than its parent.
        /// </summary>
        secOption_BankSB_CreatePrenoteAuthFile = 110,
        
        secOption_BankSB = 111,
        
        secOption_BankSB_Deposit = 112,
        
        secOption_BankSB_CreateEFTFiles = 113,
        
        /// <summary>
        /// NetSolutions options take 120 to 126.
        /// </summary>
        secOption_NetSolutions_Configure = 120,
        
        secOption_NetSolutions_NetMail = 121,
        
        secOption_NetSolutions_ViewBounces = 122,
        
        secOption_NetSolutions_ViewNoSpams = 123,
        
        secOption_NetSolutions_Download = 124,
        
        secOption_NetSolutions_ManageNetInquiry = 125,
        
        secOption_NetSolutions_ViewInquiries = 126,
        
        /// <summary>
        /// Fast options take 127 to 132 and include a _VAED design member at 129.
        /// </summary>
        secOption_Fast = 127,
        
        secOption_Fast_Design = 128,
        
        secOption_Fast_Design_VAED = 129,
        
        secOption_Fast_Datasheet = 130,
        
        secOption_Fast_Datasheet_VE = 131,
        
        secOption_Fast_CommitRecords = 132,
        
        /// <summary>
        /// PersonalInformation options take 133 to 142. The members from 137 to 141 share their
        /// names with shared modules 17 to 21, while 1098TForms at 142 has no module of the same
        /// name.
        /// </summary>
        secOption_PersonalInformation = 133,
        
        secOption_PersonalInformation_DataEntry = 134,
        
        secOption_PersonalInformation_Output = 135,
        
        secOption_PersonalInformation_View = 136,
        
        secOption_PersonalInformation_XAPTranscripts = 137,
        
        secOption_PersonalInformation_1099Forms = 138,
        
        secOption_PersonalInformation_FederalTaxReports = 139,
        
        secOption_PersonalInformation_StateTaxReports = 140,
        
        secOption_PersonalInformation_TaxHistory = 141,
        
        secOption_PersonalInformation_1098TForms = 142,
    }
    
    /// <summary>
    /// Each rule is a distinct power of two, so several rules can be combined in one value with
    /// bitwise OR. For example, FullyDistributed | ValidateInterfunds = 1 | 16 = 17, and testing
    /// (rules &amp; ValidateInterfunds) != 0 then finds the interfund bit. The type has no
    /// FlagsAttribute, so ToString on 17 returns "17" rather than the member names.
    /// </summary>
    [Guid("8DD89A83-DC34-4455-92A9-287FDF468AB8")]
    public enum EStandardDistValidationRules
    {
        
        EStandardDistValidationRules_rul_FullyDistributed = 1,
        
        EStandardDistValidationRules_rul_AtLeastOnePrimaryAcct = 2,
        
        EStandardDistValidationRules_rul_CreditAccountForEachDebit = 4,
        
        EStandardDistValidationRules_rul_FullyDistributedIfAnyExist = 8,
        
        EStandardDistValidationRules_rul_ValidateInterfunds = 16,
        
        EStandardDistValidationRules_rul_DebitAccountForEachCredit = 32,
        
        EStandardDistValidationRules_rul_AmountGreaterThanZero = 64,
        
        /// <summary>
        /// The three SKIP_AccountRules bits are independent. Setting 128 does not set 512 or 1024,
        /// and clearing it leaves them as they were.
        /// </summary>
        EStandardDistValidationRules_rul_SKIP_AccountRules = 128,
        
        EStandardDistValidationRules_rul_SKIP_AccountsBalance = 256,
        
        EStandardDistValidationRules_rul_SKIP_AccountRulesDebit = 512,
        
        EStandardDistValidationRules_rul_SKIP_AccountRulesCredit = 1024,
    }
    
    /// <summary>
    /// A single child code. Any further member needs a number other than 1.
    /// </summary>
    [Guid("3802C6E9-699F-4728-86A6-33103B084145")]
    public enum EStatementChildren
    {
        
        STATEMENT_child_StatementCopies = 1,
    }
    
    /// <summary>
    /// Statement copy rules are sequential codes, not bit flags. Value 3 equals 1 | 2, so OR-ing
    /// rules together would make ValidRecipientID plus StatementMustBelongToParent
    /// indistinguishable from ValidStatementID.
    /// </summary>
    [Guid("F8E32960-5C73-403D-B6E4-19F0CC892E0D")]
    public enum EStatementCopyRules
    {
        
        StatementCopy_rul_ValidRecipientID = 1,
        
        StatementCopy_rul_StatementMustBelongToParent = 2,
        
        StatementCopy_rul_ValidStatementID = 3,
        
        StatementCopy_rul_RecipientNotStudent = 4,
    }
    
    [Guid("733821B1-8904-47FE-8C32-DD726051197A")]
    public enum EStatementRefRules
    {
        
        StatementRef_rul_ValidStatementField = 1,
        
        StatementRef_rul_LengthRequired = 2,
    }
    
    /// <summary>
    /// Numbering restarts at 1 in each statement rule enum. Statement_rul_ValidParentID and
    /// StatementCopy_rul_RecipientNotStudent are both 4, so casting an int between these types
    /// silently swaps one rule for another.
    /// </summary>
    [Guid("59202F25-7ECD-4FC6-A169-4D8A08432313")]
    public enum EStatementRules
    {
        
        Statement_rul_AllowableStatementTypes = 1,
        
        Statement_rul_StatementTypeChangedToAssigned = 2,
        
        Statement_rul_StatementTypeChangedToOwner = 3,
        
        Statement_rul_ValidParentID = 4,
        
        Statement_rul_ValidPayerID = 5,
        
        Statement_rul_PayerNotStudent = 6,
    }
    
    /// <summary>
    /// Each static local table enum numbers its tables from 1 within its own type. The value 1
    /// names a different table in almost every one of these types, so the enum type, not the
    /// number, identifies the table.
    /// </summary>
    [Guid("94B84C2E-E67D-46BB-BA4E-8FDD12E878F1")]
    public enum EStaticLocalAutoPayTables
    {
        
        staticlocalnum_AutoPay_PaymentPlanType = 1,
        
        staticlocalnum_AutoPay_DatesAllowed = 2,
    }
    
    [Guid("B3A2F2A9-C8A7-4ADA-93CD-BFF6A051B492")]
    public enum EStaticLocalChargeApplicationTables
    {
        
        staticlocalnum_ChargeApplication_AppRecordType = 1,
    }
    
    [Guid("E868A356-D9DD-46AB-92A3-5BA329D20B7C")]
    public enum EStaticLocalCreateManualCheckProcessTables
    {
        
        staticlocalnum_CreateManualCheckProcess_PaymentDateTypes = 1,
        
        staticlocalnum_CreateManualCheckProcess_DiscountDateTypes = 2,
        
        staticlocalnum_CreateManualCheckProcess_PostStatus = 3,
        
        staticlocalnum_CreateManualCheckProcess_PostDateTypes = 4,
        
        staticlocalnum_CreateManualCheckProcess_PaymentMethods = 5,
    }
    
    [Guid("63B524D5-39A7-4470-9A46-C8BE12AD4DD8")]
    public enum EStaticLocalEACheckllistItems
    {
        
        staticlocalnum_EAChecklistItem_Status = 1,
    }
    
    [Guid("ADF4CBEC-4270-4409-BA2E-479540DA8E28")]
    public enum EStaticLocalEAEnterResLifeTables
    {
        
        staticlocalnum_EAEnterResLifeShow = 1,
    }
    
    [Guid("3016CD7F-D90C-4A93-92DD-D08F26BB9456")]
    public enum EStaticLocalEAGACDAttendanceTables
    {
        
        staticlocalnum_EAGACDAttendance_PeriodOfAbsence = 1,
    }
    
    [Guid("1A01CF5F-2951-450C-ABC4-D8063E41FBD4")]
    public enum EStaticLocalEAGMSTables
    {
        
        staticlocalnum_EAGMS_MeetingDependencies = 1,
        
        staticlocalnum_EAGMS_CourseSortOrder = 2,
        
        staticlocalnum_EAGMS_RestrictionType = 3,
        
        staticlocalnum_EAGMS_Restrictions = 4,
    }
    
    [Guid("978340E3-6955-48EC-980A-7381EE9A1F65")]
    public enum EStaticLocalEAGSSTables
    {
        
        staticlocalnum_EAGSS_RescheduleEnrollmentOptions = 1,
        
        staticlocalnum_EAGSS_RescheduleEnrollmentSection = 2,
        
        staticlocalnum_EAGSS_GenderRatioOption = 3,
        
        staticlocalnum_EAGSS_ScheduleOrder = 4,
        
        staticlocalnum_EAGSS_FullClassOrder = 5,
        
        staticlocalnum_EAGSS_Restrictions = 6,
    }
    
    [Guid("619D01C9-BC05-4967-8B74-92A3E1F1B180")]
    public enum EStaticLocalEAMergeTables
    {
        
        staticlocalnum_EAMerge_Using = 1,
        
        staticlocalnum_EAMerge_ConflictResolution = 2,
    }
    
    [Guid("B943C46B-249F-4833-8607-BE4C897E587A")]
    public enum EStaticLocalEANCTables
    {
        
        staticlocalnum_EANCGradeFormat = 1,
        
        staticlocalnum_EANCFacultyFormat = 2,
    }
    
    [Guid("0B522501-4DD2-4B84-83D4-63AC937A341E")]
    public enum EStaticLocalEARunCalculationTables
    {
        
        staticlocalnum_EARunCalculation_YearThis = 1,
        
        staticlocalnum_EARunCalculation_SessionThis = 2,
    }
    
    /// <summary>
    /// The status wizard tables take every number from 1 to 16 with no gaps. A new table here would
    /// take 17.
    /// </summary>
    [Guid("FF6A9899-D403-420B-A2DB-B205D3473CB8")]
    public enum EStaticLocalEAStatusWizardTables
    {
        
        staticlocalnum_EAStatusWizard_DateType = 1,
        
        staticlocalnum_EAStatusWizard_GradeApply = 2,
        
        staticlocalnum_EAStatusWizard_GradeCurrentApply = 3,
        
        staticlocalnum_EAStatusWizard_GradeProgression = 4,
        
        staticlocalnum_EAStatusWizard_YearThisNext = 5,
        
        staticlocalnum_EAStatusWizard_YearAll = 6,
        
        staticlocalnum_EAStatusWizard_YearThisLast = 7,
        
        staticlocalnum_EAStatusWizard_TracksType = 8,
        
        staticlocalnum_EAStatusWizard_ItemsType = 9,
        
        staticlocalnum_EAStatusWizard_SetBasedValue = 10,
        
        staticlocalnum_EAStatusWizard_SetValueBased = 11,
        
        staticlocalnum_EAStatusWizard_Repcar = 12,
        
        staticlocalnum_EAStatusWizard_AcademicYears = 13,
        
        staticlocalnum_EAStatusWizard_SchoolGradeLevels = 14,
        
        staticlocalnum_EAStatusWizard_CopyType = 15,
        
        staticlocalnum_EAStatusWizard_SetDegreeInfoTo = 16,
    }
    
    /// <summary>
    /// The student course tables are numbered 1 to 10 with no gaps.
    /// </summary>
    [Guid("B863512E-BAF0-46B1-A0EA-DBF5765183FD")]
    public enum EStaticLocalEAStudentCourseTables
    {
        
        staticlocalnum_EAStudentCourse_Terms = 1,
        
        staticlocalnum_EAStudentCourse_Faculty = 2,
        
        staticlocalnum_EAStudentCourse_Students = 3,
        
        staticlocalnum_EAStudentCourse_Courses = 4,
        
        staticlocalnum_EAStudentCourse_StudentLastNames = 5,
        
        staticlocalnum_EAStudentCourse_StudentFirstNames = 6,
        
        staticlocalnum_EAStudentCourse_StudentIDs = 7,
        
        staticlocalnum_EAStudentCourse_StudentGradeLevels = 8,
        
        staticlocalnum_EAStudentCourse_SessionIDs = 9,
        
        staticlocalnum_EAStudentCourse_CourseGradingInfo = 10,
    }
    
    [Guid("410710F7-CEF3-45ED-BB99-17F5199D9F9F")]
    public enum EStaticLocalEATrackItems
    {
        
        staticlocalnum_EATrackItem_AddWhen = 1,
        
        staticlocalnum_EATrackItem_DateRequestedOptions = 2,
    }
    
    [Guid("C5BABD70-2F3E-47D9-90BC-B45554717632")]
    public enum EStaticLocalEATracks
    {
        
        staticlocalnum_EATrack_TrackCompleteWhen = 1,
        
        staticlocalnum_EATrack_ApplicantStatusDate = 2,
        
        staticlocalnum_EATrack_ActionDateModePostConditions = 3,
        
        staticlocalnum_EATrack_ActionDateModePreConditions = 4,
        
        staticlocalnum_EATrack_ActionDateModeItem = 5,
    }
    
    [Guid("7E925698-BF1A-439C-92A7-E516FE8387AE")]
    public enum EStaticLocalEFTBanksTables
    {
        
        staticlocalnum_EFTBanks_AccountType = 1,
    }
    
    /// <summary>
    /// Export criteria start at 1024 rather than 1, so the values 1024 to 1027 do not overlap the 1
    /// and 2 used by EStaticLocalExportStaticTables. The default value 0 names no criterion.
    /// </summary>
    [Guid("909EADB3-BC3F-48E9-B178-E7B85B28B984")]
    public enum EStaticLocalExportCriteria
    {
        
        staticlocalnum_ExportCriteria_ParentType = 1024,
        
        staticlocalnum_ExportCriteria_DateRangeNoFiscal = 1025,
        
        staticlocalnum_ExportCriteria_ActionCompletion = 1026,
        
        staticlocalnum_ExportCriteria_ActionLetter = 1027,
    }
    
    [Guid("63CDD0AB-3EA7-4427-9262-0A1AF4CA2F18")]
    public enum EStaticLocalExportStaticTables
    {
        
        staticlocalnum_Export_ExportTypes = 1,
        
        staticlocalnum_Export_ExportFormats = 2,
    }
    
    /// <summary>
    /// The generate automatic payments tables are numbered 1 to 5 with no gaps.
    /// </summary>
    [Guid("C4B138CC-AE7B-4182-8DF7-FE24B69DE5B9")]
    public enum EStaticLocalGenerateAutoPaymentsTables
    {
        
        staticlocalnum_GenerateAutoPayments_DatesToInclude = 1,
        
        staticlocalnum_GenerateAutoPayments_PostStatuses = 2,
        
        staticlocalnum_GenerateAutoPayments_UnlimitedCriteria = 3,
        
        staticlocalnum_GenerateAutoPayments_ParentProcesses = 4,
        
        staticlocalnum_GenerateAutoPayments_PaymentDates = 5,
    }
    
    /// <summary>
    /// A single table code. As in the other static local enums, the value 0 that an unassigned
    /// field holds has no member.
    /// </summary>
    [Guid("4A5E8927-6506-428B-86FC-FA05B67DFDFF")]
    public enum EStaticLocalImportTables
    {
        
        staticlocalnum_Import_TableEntrySelection = 1,
    }
}
