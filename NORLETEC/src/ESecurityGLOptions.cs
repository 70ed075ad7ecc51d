/*
 * Numbers the GL security options that access checks can name, and exposes them to COM under the
 * GUID on the enum. Each member has an explicit value, so the integers that COM callers see, and
 * any int cast to or from this type, depend on those numbers and not on declaration order. The
 * values run from 0 to 132 with no gap, so every integer in that range names exactly one member
 * and Enum.IsDefined accepts all of them.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC;

/// <summary>
/// The GUID identifies this enum in an exported COM type library. A different GUID would make it a
/// different type to COM clients bound to this identifier.
/// </summary>
[Guid("2E221E72-7519-11D4-930F-00C04F20D3F8")]
public enum ESecurityGLOptions
{
    /// <summary>
    /// Zero is the value of default(ESecurityGLOptions) and of any unassigned field of this type,
    /// so an option variable that was never set reads as secOption_GLAll.
    /// </summary>
    secOption_GLAll = 0,
    secOption_GLAccountRecords = 1,
    secOption_GLProjectRecords = 2,
    secOption_GLBudgetRecords = 3,
    secOption_GLConfigAccountSetup = 4,
    secOption_GLConfigAcctSetupStructure = 5,
    secOption_GLConfigAcctSetupCategoryDefinitions = 6,
    secOption_GLConfigAcctSetupInvalidSegComb = 7,
    secOption_GLConfigAcctSetupDefaultDesc = 8,
    secOption_GLConfigAccountCode = 9,
    secOption_GLAccountAttributes = 10,
    secOption_GLAccountActivity = 11,
    secOption_GLAccountBudget = 12,
    secOption_GLAccountNotes = 13,
    secOption_GLAccountDefaultTranAttributes = 14,
    secOption_GLAccountHistory = 15,
    secOption_GLChangeAccountStatus = 16,
    secOption_GLProjectAttributes = 17,
    secOption_GLProjectBudget = 18,
    secOption_GLProjectActivity = 19,
    secOption_GLProjectNotes = 20,
    secOption_GLProjectMedia = 21,
    secOption_GLProjectActions = 22,
    secOption_GLProjectHistory = 23,
    secOption_GLChangeProjectStatus = 24,
    secOption_GLChangePostDate = 25,
    secOption_GLBudgetWizard = 26,
    secOption_GLBudgetWizCopyForecast = 27,
    secOption_GLBudgetWizIncDecBudget = 28,
    secOption_GLBudgetWizMerge = 29,
    secOption_GLBudgetWizFinalize = 30,
    secOption_GLBudgetWizDelete = 31,
    secOption_GLBudgetWizClear = 32,
    secOption_GLBudgetNotes = 33,
    secOption_GLBudgetViewAdj = 34,
    secOption_GLBudgetCreateAdj = 35,
    secOption_GLBudgetLoadBudgetDist = 36,
    secOption_GLConfigFunds = 37,
    secOption_GLConfigFiscalYears = 38,
    secOption_GLConfigAddSegment = 39,
    secOption_GLConfigLengthenSegment = 40,
    secOption_GLConfigAccountCodeField = 41,
    secOption_GLConfigAttributes = 42,
    secOption_GLConfigBuisnessRules = 43,
    secOption_GLConfigDistributions = 44,
    secOption_GLConfigFields = 45,
    secOption_GLJERegular = 46,
    secOption_GLJEViewRegular = 47,
    secOption_GLJEEditRegular = 48,
    secOption_GLJECreateRegular = 49,
    secOption_GLJEValidateReg = 50,
    secOption_GLJEPostReg = 51,
    secOption_GLJEApproveReg = 52,
    secOption_GLJERecuring = 53,
    secOption_GLJEViewRecuring = 54,
    secOption_GLJEEditRecuring = 55,
    secOption_GLJECreateRecuring = 56,
    secOption_GLReportTypes = 57,
    secOption_GLReportNames = 58,
    secOption_GLAdministration = 59,
    secOption_GLAdminStatistics = 60,
    secOption_GLAdminImport = 61,
    secOption_GLAdminGlobalAdd = 62,
    secOption_GLAdminGlobalChange = 63,
    secOption_GLAdminGlobalDelete = 64,
    secOption_GLAdminPost = 65,
    secOption_GLAdminDuplicates = 66,
    secOption_GLAdminQueue = 67,
    secOption_NotePadTypes = 68,
    secOption_GLConfigGeneral = 69,
    secOption_GLDeleteUserTables = 70,
    secOption_GLAccounts = 71,
    secOption_GLProjects = 72,
    secOption_GLBudgetScenarios = 73,
    /// <summary>
    /// Each _VAED member has its own number, apart from its base option.
    /// secOption_GLConfigAccountSetup is 4 while secOption_GLConfigAccountSetup_VAED is 74, and the
    /// enum keeps no link between them, so a check on one never matches the other.
    /// </summary>
    secOption_GLConfigAccountSetup_VAED = 74,
    secOption_GLConfigAccountCode_VAED = 75,
    secOption_GLConfigFunds_VAED = 76,
    secOption_GLConfigFiscalYears_VAED = 77,
    secOption_GLChartOrg_VAED = 78,
    secOption_GLConfigTransactionCodes = 79,
    secOption_GLAdminPurgeFiscalYr = 80,
    secOption_GLAdminSummarizeFiscalYr = 81,
    secOption_GLAdminFundClosingMethod = 82,
    secOption_GLAdminEnterBegBalance = 83,
    secOption_GLAdminLockBegBalance = 84,
    secOption_GLAdminCloseFiscalYr = 85,
    secOption_GLConfigFeeSchedules = 86,
    secOption_GLConfigFeeSchedules_VAED = 87,
    secOption_GLConfigAllocationPools = 88,
    secOption_GLConfigAllocationPools_VAED = 89,
    secOption_GLConfigTransCodesParent = 90,
    secOption_GLAllocations_VAED = 91,
    secOption_GLAdminUpdateFundTranReq = 92,
    /// <summary>
    /// The dashboard members fill 93 to 101 in one run, so a range test such as value &gt;= 93
    /// &amp;&amp; value &lt;= 101 picks out exactly these nine names.
    /// </summary>
    secOption_GLDashboard_AccountsOverBudget = 93,
    secOption_GLDashboard_BalanceSheet = 94,
    secOption_GLDashboard_FinancialRatios = 95,
    secOption_GLDashboard_GLQuery = 96,
    secOption_GLDashboard_IncomeStatement = 97,
    secOption_GLDashboard_PercentageOfExpenses = 98,
    secOption_GLDashboard_PercentageOfRevenues = 99,
    secOption_GLDashboard_ProjectTracking = 100,
    secOption_GLDashboard_StatementOfCashFlows = 101,
    secOption_GLConsMngtMaps = 102,
    secOption_GLConsMngtMaps_VAED = 103,
    secOption_GLConsMngtImports = 104,
    secOption_GLConsMngtImports_VAED = 105,
    secOption_GLConsMngtCurrencyExchanges = 106,
    secOption_GLConsMngtCurrencyExchanges_VAED = 107,
    secOption_GLConsMngtRevaluationSets = 108,
    secOption_GLConsMngtRevaluationSets_VAED = 109,
    secOption_GLConsMngtTasks = 110,
    secOption_GLConsMngtTasks_DeleteBatch = 111,
    secOption_GLConsMngtTasks_Retranslate = 112,
    secOption_GLConsMngtTasks_RevalueBalanceSheet = 113,
    secOption_GLAdminConsMngtExport = 114,
    secOption_GLConfigDefaultAccounts = 115,
    secOption_GLProjectAcctRestrict = 116,
    secOption_GLProjectIndirectCosts = 117,
    secOption_GLAllocationRates_VAED = 118,
    secOption_GLAllocationRates = 119,
    secOption_GLAllocations = 120,
    secOption_GLGrantsRecord = 121,
    /// <summary>
    /// A member added at 133 keeps the range gap-free. C# also accepts a repeated number, but
    /// Enum.ToString would then return only one of the names that share it.
    /// </summary>
    secOption_GLGrants = 122,
    secOption_GLGrantAttributes = 123,
    secOption_GLGrantActivity = 124,
    secOption_GLGrantNotes = 125,
    secOption_GLGrantMedia = 126,
    secOption_GLGrantActions = 127,
    secOption_GLGrantHistory = 128,
    secOption_GLGrantProject = 129,
    secOption_GLGrantReimbursement = 130,
    /// <summary>
    /// These two members start with a lower-case secoption_ prefix. Enum.Parse and Enum.TryParse,
    /// which match case-sensitively by default, find them only under that exact spelling.
    /// </summary>
    secoption_GLGenerateARTranforGrantExpenses = 131,
    secoption_GLGrantBudget = 132
}
