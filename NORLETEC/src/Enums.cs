/*
 * Declares the integer-coded option, status and category enumerations of the NORLETEC namespace.
 * Each carries a fixed Guid from System.Runtime.InteropServices, so the type keeps the same
 * identity when exported to a COM type library. There are only types here, with no methods or
 * shared state. Almost every member has an explicit value, so moving members around does not
 * renumber them; EST_GLEncumbranceTypeFilter is the exception. Only EST_GLFundBalance and
 * EST_GLEncumbranceTypeFilter name the value 0, so for every other enum default(T) is unnamed and
 * Enum.IsDefined returns false for it.
 */
using System;
using System.Runtime.InteropServices;
namespace NORLETEC
{
	/// <summary>
	/// Two view modes, 1 and 2; an unassigned field of this type holds 0, which matches neither.
	/// </summary>
	[Guid("799165F0-EFF3-459D-9231-1574DDC1DE40")]
	public enum EST_FASTViewModes
	{
		staticentry_FASTViewMode_DesignVeiw = 1,
		staticentry_FASTViewMode_Datasheet = 2
	}

	/// <summary>
	/// Seven fixed-asset transaction types numbered 1 to 7 with no gaps. Each is a single code
	/// rather than a bit, so one value holds exactly one type.
	/// </summary>
	[Guid("24E3755A-5951-4114-9CA7-ED08241518EB")]
	public enum EST_FATransactionTypes
	{
		staticentry_FATransactionType_Period = 1,
		staticentry_FATransactionType_Accumulated = 2,
		staticentry_FATransactionType_YTD = 3,
		staticentry_FATransactionType_Annual = 4,
		staticentry_FATransactionType_Acquisition = 5,
		staticentry_FATransactionType_Improvement = 6,
		staticentry_FATransactionType_Disposal = 7
	}

	/// <summary>
	/// Maps record kinds to fixed codes that are neither contiguous nor sorted: Project is 1, Name
	/// is 206 and SBTransaction is 3329. Look members up by value, never by position or range. A
	/// cast from an arbitrary int can produce a value that matches no member.
	/// </summary>
	[Guid("04A758E9-00D7-11D4-90F8-00C04F44CDD8")]
	public enum EST_FieldCharacteristics
	{
		staticentry_Project = 1,
		staticentry_Account = 2,
		staticentry_Budget = 3,
		staticentry_APInvoice = 268,
		staticentry_APCreditMemo = 276,
		staticentry_APRecurringInvoice = 279,
		staticentry_APPurchaseOrder = 297,
		staticentry_APPOLineItems = 316,
		staticentry_APVendor = 286,
		staticentry_FAAsset = 903,
		staticentry_ARClient = 933,
		staticentry_ARCharge = 934,
		staticentry_ARBillingItem = 943,
		staticentry_ARInvoice = 963,
		staticentry_ARCredit = 984,
		staticentry_ARRefund = 994,
		staticentry_ARRecurringInvoice = 1008,
		staticentry_Deposit = 953,
		staticentry_Payment = 995,
		staticentry_Name = 206,
		staticentry_ARIndividualClient = 968,
		staticentry_EAApplicant = 1058,
		staticentry_EAFaculty = 1065,
		staticentry_EAOrganization = 1031,
		staticentry_EAStudent = 1057,
		staticentry_EARoom = 1036,
		staticentry_EAIndividual = 1059,
		staticentry_EAAction = 1161,
		staticentry_EAApplicant_Application = 1101,
		staticentry_EARecord_Activites = 1213,
		staticentry_EARecord_FinancialAid = 1086,
		staticentry_EARecord_Medical = 1146,
		staticentry_EARecord_Education = 1163,
		staticentry_EARecord_EducationRecommendations = 1164,
		staticentry_EAConduct = 1118,
		staticentry_EAStudent_Enrollment = 1100,
		/// <summary>
		/// EAMedical has the same value, 1146, as EARecord_Medical above, so the two names compare
		/// equal. Enum.GetName or ToString on 1146 may return either name. A switch cannot list
		/// both as separate case labels because they are the same constant.
		/// </summary>
		staticentry_EAMedical = 1146,
		staticentry_SBStudent = 3203,
		staticentry_SBStudent_Enrollment = 3273,
		staticentry_SBIndividual = 3212,
		staticentry_SBOrganization = 3222,
		staticentry_SBCharge = 3235,
		staticentry_SBCredit = 3255,
		staticentry_SBTransaction = 3329,
		staticentry_ARTransaction = 1392,
		staticentry_PYEmployee = 204,
		staticentry_PYPayType = 2243,
		staticentry_PYBenefit = 2242,
		staticentry_PYDeduction = 2241,
		staticentry_PYPositions = 2262,
		staticentry_PYFlexDisbursement = 2328,
		/// <summary>
		/// TypeLibVar(0x0040) is TypeLibVarFlags.FHidden, which marks the member as hidden in the
		/// exported type library so object browsers do not list it. The member stays usable from
		/// .NET. The next two tagged members carry the same flag.
		/// </summary>
		[TypeLibVar(0x0040)]
		staticentry_SBStudentRecord = 3207,
		[TypeLibVar(0x0040)]
		staticentry_SBIndividualRecord = 3216,
		[TypeLibVar(0x0040)]
		staticentry_EAOrganizationRecord = 1293,
		staticentry_GLGrant = 1368,
		staticentry_Address = 1247
	}

	/// <summary>
	/// Values 1, 2 and 16 are single bits, with a gap where 4 and 8 would go. They equal All,
	/// Selected and None in EST_GLConsolidationIncludeOptions, so an integer cast between the two
	/// types keeps those three meanings. There is no Flags attribute, so ToString on a combined
	/// value such as 3 prints the number.
	/// </summary>
	[Guid("B22B9537-BBF9-42E6-8019-7C5C1D8B1E08")]
	public enum EST_FilterIncludeOptionAllSelected
	{
		staticentry_FilterIncludeOptionAllSelectedNone_All = 1,
		staticentry_FilterIncludeOptionAllSelectedNone_Selected = 2,
		staticentry_FilterIncludeOptionAllSelectedNone_None = 16
	}

	[Guid("E8D3A3E4-F9B1-11D3-90BF-00C04F44F171")]
	public enum EST_GCChangeType
	{
		staticentry_GCType_Project = 1,
		staticentry_GCType_Account = 2,
		staticentry_GCType_Transaction = 3
	}

	/// <summary>
	/// Amount and Percent, 1 and 2, come before the four calendar units 3 to 6, so a test such as
	/// value &gt;= 3 separates the date units from the numeric ones.
	/// </summary>
	[Guid("E8D3A3E5-F9B1-11D3-90BF-00C04F44F171")]
	public enum EST_GCIncDecUnit
	{
		staticentry_GCIncDecUnit_Amount = 1,
		staticentry_GCIncDecUnit_Percent = 2,
		staticentry_GCIncDecUnit_Days = 3,
		staticentry_GCIncDecUnit_Weeks = 4,
		staticentry_GCIncDecUnit_Months = 5,
		staticentry_GCIncDecUnit_Years = 6
	}

	/// <summary>
	/// All and Selected have the same values, 1 and 2, as in EST_FilterIncludeOptionAllSelected,
	/// but this enum has no None member.
	/// </summary>
	[Guid("E8D3A3E2-F9B1-11D3-90BF-00C04F44F171")]
	public enum EST_GCIncludeRecords
	{
		staticentry_GCIncRec_All = 1,
		staticentry_GCIncRec_Selected = 2
	}

	/// <summary>
	/// Eight operations numbered 1 to 8 with no gaps. They are codes, not bits, so combining two
	/// with | gives another member or none: Add | Replace is 3, which is PartialReplace.
	/// </summary>
	[Guid("E8D3A3E3-F9B1-11D3-90BF-00C04F44F171")]
	public enum EST_GCOperation
	{
		staticentry_GCOperation_Add = 1,
		staticentry_GCOperation_Replace = 2,
		staticentry_GCOperation_PartialReplace = 3,
		staticentry_GCOperation_Delete = 4,
		staticentry_GCOperation_IncrementDecrement = 5,
		staticentry_GCOperation_Copy = 6,
		staticentry_GCOperation_Swap = 7,
		staticentry_GCOperation_Move = 8
	}

	[Guid("E8D3A3E1-F9B1-11D3-90BF-00C04F44F171")]
	public enum EST_GCReportAction
	{
		staticentry_GCReport_Print = 1,
		staticentry_GCReport_Preview = 2
	}

	[Guid("1632520C-C0BB-4E00-B2FE-082973FEF218")]
	public enum EST_GLARTranGenerateType
	{
		staticentry_GLARTranGenerateType_ARCharges = 1,
		staticentry_GLARTranGenerateType_ARInvoiceLineItems = 2
	}

	[Guid("7B261230-19E9-11D4-9117-00C04F37D1AC")]
	public enum EST_GLAccountHistoryType
	{
		staticentry_GLAccountHistoryType_AccountStructure = 1,
		staticentry_GLAccountHistoryType_AccountCode = 2,
		staticentry_GLAccountHistoryType_Fund = 3,
		staticentry_GLAccountHistoryType_Segment = 4,
		staticentry_GLAccountHistoryType_ActiveStatus = 5,
		staticentry_GLAccountHistoryType_AccountNumber = 6
	}

	/// <summary>
	/// Three levels whose numbers grow as more is blocked: 1 allows everything, 2 blocks data
	/// entry, and 3 blocks both entry and posting.
	/// </summary>
	[Guid("596F4AC1-010D-11D4-9107-00C04F64899D")]
	public enum EST_GLActivityFlag
	{
		staticentry_GLActivityFlag_Active = 1,
		staticentry_GLActivityFlag_InactivePreventDataEntry = 2,
		staticentry_GLActivityFlag_InactivePreventDataEntryAndPost = 3
	}

	[Guid("2D7401E1-B641-45C3-A7CE-8658BE11D7C1")]
	public enum EST_GLAllocationCalculationMethod
	{
		staticentry_GLAllocationCalculationMethod_AverageDailyBalance = 1,
		staticentry_GLAllocationCalculationMethod_EndingBalance = 2,
		staticentry_GLAllocationCalculationMethod_NetChange = 3
	}

	[Guid("87F47D08-0E95-4603-B6AE-00698B38226D")]
	public enum EST_GLAllocationCalculationType
	{
		staticentry_GLAllocationCalculationType_Actual = 1,
		staticentry_GLAllocationCalculationType_Budget = 2
	}

	[Guid("EEA556BB-B845-4710-BBC5-16DA5D431D75")]
	public enum EST_GLAllocationDestinationMethod
	{
		staticentry_GLAllocationDestinationMethod_UseSource = 1,
		staticentry_GLAllocationDestinationMethod_ByPercentage = 2,
		staticentry_GLAllocationDestinationMethod_ByUnits = 3,
		staticentry_GLAllocationDestinationMethod_Reallocate = 4
	}

	[Guid("7820B8B3-4D36-4D7C-8E9F-D5F8C557A8BA")]
	public enum EST_GLAllocationDistributionType
	{
		staticentry_GLAllocationDistributionType_PoolCalculation = 1,
		staticentry_GLAllocationDistributionType_FeeScheduleCalculation = 2,
		staticentry_GLAllocationDistributionType_EnteredIncome = 3,
		staticentry_GLAllocationDistributionType_EnteredAmount = 4,
		staticentry_GLAllocationDistributionType_AskAtRunTime = 5,
		staticentry_GLAllocationDistributionType_ReadFromFile = 6
	}

	/// <summary>
	/// Unlike the Both members elsewhere in this file, All is 1 here, not the OR of Debit and
	/// Credit. 2 | 3 is 3, which is Credit itself, so these values cannot be tested as bits.
	/// </summary>
	[Guid("B310D071-1FC8-11D5-A678-00B0D029A7C8")]
	public enum EST_GLAllocationExcludeType
	{
		staticentry_GLAllocationExcludeType_All = 1,
		staticentry_GLAllocationExcludeType_Debit = 2,
		staticentry_GLAllocationExcludeType_Credit = 3
	}

	[Guid("2DFF8C85-7DF0-4119-B97F-E6A3DD7E2F1B")]
	public enum EST_GLAllocationIncomeAmountType
	{
		staticentry_GLAllocationIncomeAmountType_Interest = 1,
		staticentry_GLAllocationIncomeAmountType_Royalties = 2,
		staticentry_GLAllocationIncomeAmountType_Dividends = 3,
		staticentry_GLAllocationIncomeAmountType_RealizedGains = 4,
		staticentry_GLAllocationIncomeAmountType_UnrealizedGains = 5
	}

	/// <summary>
	/// Reasons 1 to 5 are single codes, so a line that fails for two reasons cannot carry both in
	/// one value of this type.
	/// </summary>
	[Guid("D4AB2D20-F422-4BF8-B227-DD948C3F63BD")]
	public enum EST_GLAllocationLineNotProcessReason
	{
		staticentry_GLAllocationLineNotProcessReason_UserRights = 1,
		staticentry_GLAllocationLineNotProcessReason_AccountInactive = 2,
		staticentry_GLAllocationLineNotProcessReason_NonAllowable = 3,
		staticentry_GLAllocationLineNotProcessReason_ActivityNotPos = 4,
		staticentry_GLAllocationLineNotProcessReason_ActivityNotNeg = 5
	}

	[Guid("F7D86A8F-C80C-4BCF-B3A2-C6D6E55A78F5")]
	public enum EST_GLAllocationPoolBalanceCalc
	{
		staticentry_GLAllocationPoolBalanceCalc_ProjectBalance = 1,
		staticentry_GLAllocationPoolBalanceCalc_TotalBalance = 2
	}

	[Guid("B310D072-1FC8-11D5-A678-00B0D029A7C8")]
	public enum EST_GLAllocationPostDateBasis
	{
		staticentry_GLAllocationPostDateBasis_After = 1,
		staticentry_GLAllocationPostDateBasis_Before = 2
	}

	[Guid("B310D073-1FC8-11D5-A678-00B0D029A7C8")]
	public enum EST_GLAllocationPostDateOption
	{
		staticentry_GLAllocationPostDateOption_SystemDate = 1,
		staticentry_GLAllocationPostDateOption_SpecificDate = 2
	}

	/// <summary>
	/// Both is 3, the bitwise OR of Positive (1) and Negative (2). So (value &amp; Positive) != 0
	/// holds for Positive and Both but not for Negative, even without a Flags attribute.
	/// </summary>
	[Guid("DB2CC4BF-597C-4565-A124-3231389B6DF9")]
	public enum EST_GLAllocationProcessBalance
	{
		staticentry_GLAllocationProcessBalance_Positive = 1,
		staticentry_GLAllocationProcessBalance_Negative = 2,
		staticentry_GLAllocationProcessBalance_Both = 3
	}

	[Guid("BFA48DE0-69D0-4485-AA24-6E77BB39B59C")]
	public enum EST_GLAllocationProjectActivityNegativeAction
	{
		staticentry_GLAllocationProjectActivityNegativeAction_Skip = 1,
		staticentry_GLAllocationProjectActivityNegativeAction_Continue = 2,
		staticentry_GLAllocationProjectActivityNegativeAction_Stop = 3
	}

	/// <summary>
	/// Same layout as the process-balance enum above: Both (3) is Source (1) OR Destination (2).
	/// </summary>
	[Guid("F010A43B-E07C-4056-B037-8472BA0F9D47")]
	public enum EST_GLAllocationSetDistributionType
	{
		staticentry_GLAllocationSetDistributionType_Source = 1,
		staticentry_GLAllocationSetDistributionType_Destination = 2,
		staticentry_GLAllocationSetDistributionType_Both = 3
	}

	/// <summary>
	/// Types 1 to 5; see EST_GLPoolDistributionFilterType for the same first four kinds numbered
	/// one higher.
	/// </summary>
	[Guid("204F3761-08CF-11D5-90C1-00B0D029A7C8")]
	public enum EST_GLAllocationType
	{
		staticentry_GLAllocationType_Expense = 1,
		staticentry_GLAllocationType_Income = 2,
		staticentry_GLAllocationType_Miscellaneous = 3,
		staticentry_GLAllocationType_Allocation = 4,
		staticentry_GLAllocationType_IndirectCost = 5
	}

	[Guid("0EC1CF68-B9A4-4D1B-8C3D-6EB0D5323013")]
	public enum EST_GLAllowManualJEToDefaultSummaryAccounts
	{
		staticentry_AllowManualJEToDefaultSummaryAccounts_Never = 1,
		staticentry_AllowManualJEToDefaultSummaryAccounts_Ask = 2,
		staticentry_AllowManualJEToDefaultSummaryAccounts_Always = 3
	}

	/// <summary>
	/// Nine batch states numbered 1 to 9, each a distinct code rather than a bit.
	/// </summary>
	[Guid("983D7BB6-22BF-11D4-91CE-00C04F20CBF1")]
	public enum EST_GLBatchStatus
	{
		staticentry_GLBatchStatus_Open = 1,
		staticentry_GLBatchStatus_Posted = 2,
		staticentry_GLBatchStatus_Deleted = 3,
		staticentry_GLBatchStatus_PendingApproval = 4,
		staticentry_GLBatchStatus_Approved = 5,
		staticentry_GLBatchStatus_PreClosed = 6,
		staticentry_GLBatchStatus_Closed = 7,
		staticentry_GLBatchStatus_SystemBatch = 8,
		staticentry_GLBatchStatus_TempBatch = 9
	}

	/// <summary>
	/// The values fit the bit-mask name: Project is bit 1, Grant is bit 2, and ProjectAndGrant is 3
	/// = 1 | 2. So (value &amp; Grant) != 0 is true for Grant and ProjectAndGrant.
	/// </summary>
	[Guid("C2CA472D-283A-4E53-87A9-86B7CB6D4C47")]
	public enum EST_GLBudgetDistTypeBitMask
	{
		staticentry_GLBudgetDistType_BM_Project = 1,
		staticentry_GLBudgetDistType_BM_Grant = 2,
		staticentry_GLBudgetDistType_BM_ProjectAndGrant = 3
	}

	[Guid("02E25697-515E-43D5-B67B-85C68DC90E22")]
	public enum EST_GLBudgetTypes
	{
		staticentry_GLBudgetTypes_FiscalYear = 1,
		staticentry_GLBudgetTypes_PeriodRange = 2
	}

	[Guid("D5A03481-CFA7-11D4-90B4-00B0D029A7C8")]
	public enum EST_GLCashFlowCodes
	{
		staticentry_GLCashFlowCode_CashFlowsFromOperatingActivities = 1,
		staticentry_GLCashFlowCode_CashFlowsFromInvestingActivities = 2,
		staticentry_GLCashFlowCode_CashFlowsFromFinancingActivities = 3,
		staticentry_GLCashFlowCode_CashAndCashEquivalents = 4,
		staticentry_GLCashFlowCode_CashFlowsFromManagementOfLiquidResources = 5
	}

	/// <summary>
	/// Nine category codes 1 to 9. These members use the staticentryGL prefix with no underscore
	/// after staticentry, so a search for the underscore form misses them.
	/// </summary>
	[Guid("065678D2-04D4-11D4-924E-00C04F231689")]
	public enum EST_GLCategoryType
	{
		staticentryGLCategoryType_Asset = 1,
		staticentryGLCategoryType_Liability = 2,
		staticentryGLCategoryType_NetAsset = 3,
		staticentryGLCategoryType_Revenue = 4,
		staticentryGLCategoryType_Expense = 5,
		staticentryGLCategoryType_Gift = 6,
		staticentryGLCategoryType_Transfer = 7,
		staticentryGLCategoryType_Gain = 8,
		staticentryGLCategoryType_Loss = 9
	}

	[Guid("A8222D69-2A5B-4094-80C7-85A8E9C7C785")]
	public enum EST_GLConsolidationExportFileTypes
	{
		staticentry_GLConsolidationExportFileTypes_Structure = 1,
		staticentry_GLConsolidationExportFileTypes_Activity = 2
	}

	/// <summary>
	/// Members are single bits 1, 2, 4 and 16, with 8 unused. Selected (2) and Range (4) match
	/// EST_GLPoolAccountIncludeOption. None sits at 16, as in EST_FilterIncludeOptionAllSelected.
	/// </summary>
	[Guid("B9BEEF18-004E-4A91-BFE3-C782C7DC451F")]
	public enum EST_GLConsolidationIncludeOptions
	{
		staticentry_GLConsolidationIncludeOption_All = 1,
		staticentry_GLConsolidationIncludeOption_Selected = 2,
		staticentry_GLConsolidationIncludeOption_Range = 4,
		staticentry_GLConsolidationIncludeOption_None = 16
	}

	[Guid("36F95AAC-A2DC-4D04-9E28-482B1A4430FF")]
	public enum EST_GLConsolidationReferenceMethods
	{
		staticentry_GLConsolidationReferenceMethod_Manually = 1,
		staticentry_GLConsolidationReferenceMethod_SingleValue = 2
	}

	[Guid("E356B4A5-BBB6-4CEA-B9D5-68819A1B3460")]
	public enum EST_GLConsolidationValueTypes
	{
		staticentry_GLConsolidationValueType_Project = 1,
		staticentry_GLConsolidationValueType_Class = 2,
		staticentry_GLConsolidationValueType_TransactionCode1 = 3,
		staticentry_GLConsolidationValueType_TransactionCode2 = 4,
		staticentry_GLConsolidationValueType_TransactionCode3 = 5,
		staticentry_GLConsolidationValueType_TransactionCode4 = 6,
		staticentry_GLConsolidationValueType_TransactionCode5 = 7,
		staticentry_GLConsolidationValueType_Segment = 8
	}

	/// <summary>
	/// The only enum in the file with implicit values: Both is 0, Actual 1, Encumbrance 2.
	/// Inserting or reordering members renumbers every member after the change. An unset field of
	/// this type reads as Both.
	/// </summary>
	[Guid("BFDA0600-4C16-4750-8635-5C13D8F14D6C")]
	public enum EST_GLEncumbranceTypeFilter
	{
		staticentryGLEncumbranceTypeFilter_Both,
		staticentryGLEncumbranceTypeFilter_Actual,
		staticentryGLEncumbranceTypeFilter_Encumbrance
	}

	[Guid("3D1ADEAF-F5AB-4AAC-A76A-C3D5C580E422")]
	public enum EST_GLExportTypes
	{
		staticentry_GLExportTypes_Account = 1,
		staticentry_GLExportTypes_Project = 2,
		staticentry_GLExportTypes_Transaction = 3,
		staticentry_GLExportTypes_RecBatch = 4,
		staticentry_GLExportTypes_Grant = 5
	}

	[Guid("749AD271-D67A-11D4-90B6-00B0D029A7C8")]
	public enum EST_GLFeeScheduleAmountSourceType
	{
		staticentry_GLFeeScheduleAmountSourceType_UseFeeTable = 1,
		staticentry_GLFeeScheduleAmountSourceType_Prompt = 2
	}

	[Guid("749AD273-D67A-11D4-90B6-00B0D029A7C8")]
	public enum EST_GLFeeScheduleMaxFeePeriodType
	{
		staticentry_GLFeeScheduleMaxFeePeriodType_CalendarYear = 1,
		staticentry_GLFeeScheduleMaxFeePeriodType_FiscalYear = 2,
		staticentry_GLFeeScheduleMaxFeePeriodType_AllocationRun = 3
	}

	[Guid("749AD272-D67A-11D4-90B6-00B0D029A7C8")]
	public enum EST_GLFeeSchedulePostType
	{
		staticentry_GLFeeSchedulePostType_FixedAmount = 1,
		staticentry_GLFeeSchedulePostType_Percent1 = 2,
		staticentry_GLFeeSchedulePostType_Percent2 = 3,
		staticentry_GLFeeSchedulePostType_IncrementProportionately = 4
	}

	[Guid("EBDCEF44-0B28-11D4-91AD-00C04F648983")]
	public enum EST_GLFiscalYearsStatus
	{
		staticentryGLFiscalYearsStatus_Open = 1,
		staticentryGLFiscalYearsStatus_PreClosed = 2,
		staticentryGLFiscalYearsStatus_Closed = 3,
		staticentryGLFiscalYearsStatus_Purged = 4,
		staticentryGLFiscalYearsStatus_Optimized = 5
	}

	/// <summary>
	/// Starts at 0, so default(EST_GLFundBalance) is NetAssetsAccount rather than an unnamed value.
	/// An uninitialised field of this type therefore looks the same as an explicit choice of that
	/// account.
	/// </summary>
	[Guid("09190401-C7A0-11D4-930A-00C04F231689")]
	public enum EST_GLFundBalance
	{
		staticentry_GLFundBalance_NetAssetsAccount = 0,
		staticentry_GLFundBalance_FundBalanceAccount = 1,
		staticentry_GLFundBalance_RetainedEarningsAccount = 2
	}

	[Guid("2C58DA21-179A-11D4-925E-00C04F231689")]
	public enum EST_GLFundHistoryItemChanged
	{
		staticentryGLFundHistoryItemChanged_PreserveDetails = 1,
		staticentryGLFundHistoryItemChanged_RequireToBalance = 2,
		staticentryGLFundHistoryItemChanged_AccountsSpecified = 3
	}

	[Guid("2C58DA20-179A-11D4-925E-00C04F231689")]
	public enum EST_GLFundHistoryType
	{
		staticentryGLFundHistoryType_Class = 1,
		staticentryGLFundHistoryType_Projects = 2,
		staticentryGLFundHistoryType_TransactionCodes = 3,
		staticentryGLFundHistoryType_Segment = 4,
		staticentryGLFundHistoryType_FundID = 5,
		staticentryGLFundHistoryType_NetAssetsAccount = 6
	}

	[Guid("D35E83A0-33B0-4F25-A573-E1B545E27923")]
	public enum EST_GLGenerateARTranChargePrintStatus
	{
		staticentry_GLGenerateARTranChargePrintStatus_NotYetPrinted = 1,
		staticentry_GLGenerateARTranChargePrintStatus_Printed = 2,
		staticentry_GLGenerateARTranChargePrintStatus_DoNotPrint = 3,
		staticentry_GLGenerateARTranChargePrintStatus_Reprint = 4
	}

	/// <summary>
	/// The values -1 and -2 lie outside the 0-and-up range that every other enum in the file uses.
	/// The staticlocalentry prefix appears only on the two ServiceProvider enums.
	/// </summary>
	[Guid("B534D923-C75C-4B85-BF9F-E9AA06D9AB8A")]
	public enum EST_GLGenerateARTranChargeServiceProvider
	{
		staticlocalentry_GLGenerateARTranChargeServiceProvider_ClientServiceProvider = -1,
		staticlocalentry_GLGenerateARTranChargeServiceProvider_SpecificServiceProvider = -2
	}

	[Guid("11051168-C0D8-46F2-A547-658E32FF9EDA")]
	public enum EST_GLGenerateARTranDueDateType
	{
		staticentry_GLGenerateARTranDueDateType_BasedOnEachClientsTerms = 1,
		staticentry_GLGenerateARTranDueDateType_BasedOnConfigTerms = 2,
		staticentry_GLGenerateARTranDueDateType_SpecificDate = 3
	}

	/// <summary>
	/// Same four values, 1 to 4, member for member, as EST_GLGenerateARTranChargePrintStatus.
	/// </summary>
	[Guid("2B06CC4D-53FE-465F-ACE2-FF533FFE213A")]
	public enum EST_GLGenerateARTranInvoicePrintStatus
	{
		staticentry_GLGenerateARTranInvoicePrintStatus_NotYetPrinted = 1,
		staticentry_GLGenerateARTranInvoicePrintStatus_Printed = 2,
		staticentry_GLGenerateARTranInvoicePrintStatus_DoNotPrint = 3,
		staticentry_GLGenerateARTranInvoicePrintStatus_Reprint = 4
	}

	/// <summary>
	/// Same -1 and -2 values as the charge service-provider enum above, so an integer cast between
	/// the two keeps ClientServiceProvider and SpecificServiceProvider aligned.
	/// </summary>
	[Guid("230EB2C4-B8B2-4B10-9DBA-E95C30539938")]
	public enum EST_GLGenerateARTranInvoiceServiceProvider
	{
		staticlocalentry_GLGenerateARTranInvoiceServiceProvider_ClientServiceProvider = -1,
		staticlocalentry_GLGenerateARTranInvoiceServiceProvider_SpecificServiceProvider = -2
	}

	[Guid("2750FB69-C082-43F0-B7BD-59AEEEAB0F9B")]
	public enum EST_GLGenerateARTranPostStatus
	{
		staticentry_GLGenerateARTranPostStatus_NotYetPosted = 1,
		staticentry_GLGenerateARTranPostStatus_DoNotPost = 2
	}

	[Guid("24C7DC77-1619-4763-A9EC-4A56EC1DD466")]
	public enum EST_GLGrantHistoryType
	{
		staticentry_GLGrantHistoryType_GrantID = 1,
		staticentry_GLGrantHistoryType_Description = 2,
		staticentry_GLGrantHistoryType_Type = 3,
		staticentry_GLGrantHistoryType_Status = 4,
		staticentry_GLGrantHistoryType_StartDate = 5,
		staticentry_GLGrantHistoryType_EndDate = 6,
		staticentry_GLGrantHistoryType_TransactionCode = 7,
		staticentry_GLGrantHistoryType_Amount = 8
	}

	[Guid("50072A6C-20C4-4C68-BBCE-37386BEE0F34")]
	public enum EST_GLGrantItemEffectiveDates
	{
		staticentry_GLGrantItemEffectiveDates_AllDates = 1,
		staticentry_GLGrantItemEffectiveDates_SpecificRange = 2,
		staticentry_GLGrantItemEffectiveDates_LifeOfGrant = 3
	}

	[Guid("6156A97B-B731-46AD-9C4F-CA03D5A20E35")]
	public enum EST_GLGrantItemTranDistOptions
	{
		staticentry_GLGrantItemTranDistOptions_UseTheTranDistFromExpense = 1,
		staticentry_GLGrantItemTranDistOptions_AlwaysUseThisTranDist = 2
	}

	[Guid("F1A18961-FF62-11D3-9249-00C04F231689")]
	public enum EST_GLInterfundAccountType
	{
		staticentryGL_InterfundType_DebitCreditAccount = 1,
		staticentryGL_InterfundType_SingleAccount = 2
	}

	[Guid("EFA6BFD9-15EE-47C5-BA3D-CE1E12E269C4")]
	public enum EST_GLJournalRefType
	{
		staticentry_GLJournalRefType_Allocation = 1,
		staticentry_GLJournalRefType_Consolidation = 2,
		staticentry_GLJournalRefType_ICAllocation = 3
	}

	/// <summary>
	/// Eight mask characters known by name and coded 1 to 8. The enum holds only the code number,
	/// not the character itself.
	/// </summary>
	[Guid("DCF6C041-D9A3-11D3-90BE-00C04F37AA48")]
	public enum EST_GLMasks
	{
		staticentryGLMask_Space = 1,
		staticentryGLMask_Underline = 2,
		staticentryGLMask_Period = 3,
		staticentryGLMask_Comma = 4,
		staticentryGLMask_Number = 5,
		staticentryGLMask_Dollar = 6,
		staticentryGLMask_Caret = 7,
		staticentryGLMask_AtSign = 8
	}

	/// <summary>
	/// There is no All or None member. Selected (2) and Range (4) are the bits shared with
	/// EST_GLConsolidationIncludeOptions, and Query takes 8, the bit that enum leaves unused. A
	/// value of 1 names no member here.
	/// </summary>
	[Guid("5C549371-F9F2-11D4-90BD-00B0D029A7C8")]
	public enum EST_GLPoolAccountIncludeOption
	{
		staticentry_GLPoolAccountIncludeOption_Selected = 2,
		staticentry_GLPoolAccountIncludeOption_Range = 4,
		staticentry_GLPoolAccountIncludeOption_Query = 8
	}

	[Guid("4CDA3271-EE04-11D4-90BB-00B0D029A7C8")]
	public enum EST_GLPoolBasis
	{
		staticentry_GLPoolBasis_Account = 1,
		staticentry_GLPoolBasis_Fund = 2,
		staticentry_GLPoolBasis_Segment = 3,
		staticentry_GLPoolBasis_Project = 4,
		staticentry_GLPoolBasis_Class = 5,
		staticentry_GLPoolBasis_TransactionCode = 6,
		staticentry_GLPoolBasis_TransactionAttribute = 7,
		staticentry_GLPoolBasis_AccountAttribute = 8,
		staticentry_GLPoolBasis_ProjectAttribute = 9
	}

	[Guid("FBA77B01-FF67-11D4-90C0-00B0D029A7C8")]
	public enum EST_GLPoolDefineDetail
	{
		staticentry_GLPoolDefineDetail_Once = 1,
		staticentry_GLPoolDefineDetail_Separately = 2
	}

	/// <summary>
	/// Values run one above EST_GLAllocationType because All takes 1: Expense is 2 here and 1
	/// there, and Allocation is 5 here and 4 there. A direct cast between the two types shifts the
	/// meaning by one, for example 5 there is IndirectCost.
	/// </summary>
	[Guid("DDA68912-067F-11D5-90C1-00B0D029A7C8")]
	public enum EST_GLPoolDistributionFilterType
	{
		staticentry_GLPoolDistributionFilterType_All = 1,
		staticentry_GLPoolDistributionFilterType_Expense = 2,
		staticentry_GLPoolDistributionFilterType_Income = 3,
		staticentry_GLPoolDistributionFilterType_Miscellaneous = 4,
		staticentry_GLPoolDistributionFilterType_Allocation = 5
	}

	[Guid("E4E257D1-ECB9-4BF4-BA90-5E55F0744F96")]
	public enum EST_GLPoolDistributionTranType
	{
		staticentry_GLPoolDistributionTranType_Source = 1,
		staticentry_GLPoolDistributionTranType_Dest = 2
	}

	/// <summary>
	/// Flattens type and sub-type into one sequence. The three expense members, 1 to 3, equal
	/// FixedAmount, Percent1 and Percent2 in EST_GLFeeSchedulePostType. The five income members, 4
	/// to 8, are EST_GLAllocationIncomeAmountType plus 3, so Income_Dividends is 6 while that
	/// enum's Dividends is 3. Miscellaneous and Allocation close the range at 9 and 10.
	/// </summary>
	[Guid("DDA68911-067F-11D5-90C1-00B0D029A7C8")]
	public enum EST_GLPoolDistributionType
	{
		staticentry_GLPoolDistributionType_Expense_FixedAmount = 1,
		staticentry_GLPoolDistributionType_Expense_Percent1 = 2,
		staticentry_GLPoolDistributionType_Expense_Percent2 = 3,
		staticentry_GLPoolDistributionType_Income_Interest = 4,
		staticentry_GLPoolDistributionType_Income_Royalties = 5,
		staticentry_GLPoolDistributionType_Income_Dividends = 6,
		staticentry_GLPoolDistributionType_Income_RealizedGains = 7,
		staticentry_GLPoolDistributionType_Income_UnrealizedGains = 8,
		staticentry_GLPoolDistributionType_Miscellaneous = 9,
		staticentry_GLPoolDistributionType_Allocation = 10
	}

	/// <summary>
	/// Four modes: 1 allows every account and 3 restricts every account, while 2 and 4 act only on
	/// a selected set.
	/// </summary>
	[Guid("9FC23375-ED66-43BE-9AD6-890A9DC06D2F")]
	public enum EST_GLProjectAccountRestrictMode
	{
		staticentry_GLProjectAccountRestrictMode_AllowAll = 1,
		staticentry_GLProjectAccountRestrictMode_AllowSelected = 2,
		staticentry_GLProjectAccountRestrictMode_RestrictAll = 3,
		staticentry_GLProjectAccountRestrictMode_RestrictSelected = 4
	}

	/// <summary>
	/// Selected is 3 here but 2 in the include-option enums above, and Range and Query are 1 and 2
	/// rather than 4 and 8. A cast to or from EST_GLPoolAccountIncludeOption therefore changes the
	/// meaning of every member.
	/// </summary>
	[Guid("6DD9800D-CA40-499E-BE42-65A302431656")]
	public enum EST_GLProjectAccountRestrictSubMode
	{
		staticentry_GLProjectAccountRestrictSubMode_Range = 1,
		staticentry_GLProjectAccountRestrictSubMode_Query = 2,
		staticentry_GLProjectAccountRestrictSubMode_Selected = 3
	}
}
