/*
 * Declares public integer enumerations that give names to numeric codes for report criteria, tab
 * controls, layout fields, sort options and report-specific parameters. Each enum carries a fixed
 * GUID through the interop GuidAttribute. None of these types has behaviour: the code only binds
 * names to numbers, so callers can pass and compare the codes by name. Every member has an
 * explicit value, so reordering lines never changes a number. Some enums share numbers or leave
 * gaps. Related enums often come as a negative-coded criteria set beside tab-control and parameter
 * sets that count up from 1.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// GuidAttribute sets the GUID that Type.GUID reports and that COM type export uses for this
    /// enum, so editing it gives the type a new identity to any COM client already bound to the old
    /// one.
    /// </summary>
    [Guid("5C58AA61-F9D8-4F6F-92EB-ECF39DD7CEAD")]
    public enum Ebbrep_GSTCommon_Criteria
    {
        /// <summary>
        /// All codes here are negative and run from -1 down to -23 with no gaps. The underlying
        /// type is int, so default(Ebbrep_GSTCommon_Criteria) is 0, which names no member and
        /// matches no case in a switch over these names.
        /// </summary>
        gartadex_GSTCommon_Criteria_Dates = -1,
        gartadex_GSTCommon_Criteria_SystemsToInclude = -2,
        gartadex_GSTCommon_Criteria_APTaxEntities = -3,
        gartadex_GSTCommon_Criteria_APVendors = -4,
        gartadex_GSTCommon_Criteria_APInvoices = -5,
        gartadex_GSTCommon_Criteria_APCreditnotes = -6,
        gartadex_GSTCommon_Criteria_APChecks = -7,
        gartadex_GSTCommon_Criteria_APPostStatus = -8,
        gartadex_GSTCommon_Criteria_APVendorAttributes = -9,
        gartadex_GSTCommon_Criteria_APInvoiceAttributes = -10,
        gartadex_GSTCommon_Criteria_APCreditNoteAttributes = -11,
        gartadex_GSTCommon_Criteria_ARTaxEntities = -12,
        gartadex_GSTCommon_Criteria_ARClients = -13,
        gartadex_GSTCommon_Criteria_ARInvoices = -14,
        gartadex_GSTCommon_Criteria_ARCredits = -15,
        gartadex_GSTCommon_Criteria_ARPostStatus = -16,
        gartadex_GSTCommon_Criteria_ARClientAttributes = -17,
        gartadex_GSTCommon_Criteria_ARInvoiceAttributes = -18,
        gartadex_GSTCommon_Criteria_ARTransactionAttributes = -19,
        gartadex_GSTCommon_Criteria_REGSTTaxEntities = -20,
        gartadex_GSTCommon_Criteria_REPostStatus = -21,
        gartadex_GSTCommon_Criteria_RETranAttributes = -22,
        gartadex_GSTCommon_Criteria_PostDates = -23,
    }

    [Guid("90A972E4-8F30-4508-AFF6-BDA144E92B6E")]
    public enum Ebbrep_GSTCommon_PSBSortOptions
    {
        /// <summary>
        /// PSB sort codes start at 4, just past the 1 to 3 used by Ebbrep_GSTCommon_SortOptions, so
        /// an int holding either kind of GST sort code falls into separate ranges: 1 to 3 for the
        /// general set and 4 to 6 for this one.
        /// </summary>
        gartadex_GSTCommon_PSBSortOption_PSBCode = 4,
        gartadex_GSTCommon_PSBSortOption_ActivityType = 5,
        gartadex_GSTCommon_PSBSortOption_AccountNumber = 6,
    }

    [Guid("A39AD237-A8EC-4E01-BA61-95097E7D27F6")]
    public enum Ebbrep_GSTCommon_SortOptions
    {
        gartadex_GSTCommon_SortOption_GSTEntity = 1,
        gartadex_GSTCommon_SortOption_TranType = 2,
        gartadex_GSTCommon_SortOption_TranDate = 3,
    }

    [Guid("7EBB1E76-A5F2-4241-90FA-2404AF8C7864")]
    public enum Ebbrep_GSTCommon_SpecificParams
    {
        /// <summary>
        /// Parameter codes 1 to 17 are contiguous. Each date selection is a group of combo, start
        /// and end: entry dates at 1 to 3, years at 4 to 5, periods at 6 to 7, and post dates at 15
        /// to 17, after the tax-item flag at 14.
        /// </summary>
        gartadex_GSTCommonRpt_DateCombo = 1,
        gartadex_GSTCommonRpt_StartDate = 2,
        gartadex_GSTCommonRpt_EndDate = 3,
        gartadex_GSTCommonRpt_StartYear = 4,
        gartadex_GSTCommonRpt_EndYear = 5,
        gartadex_GSTCommonRpt_StartPeriod = 6,
        gartadex_GSTCommonRpt_EndPeriod = 7,
        gartadex_GSTCommonRpt_Systems = 8,
        gartadex_GSTCommonRpt_SaleVals = 9,
        gartadex_GSTCommonRpt_PurchaseVals = 10,
        gartadex_GSTCommonRpt_IncludePSB = 11,
        gartadex_GSTCommonRpt_SubtotalPSB = 12,
        gartadex_GSTCommonRpt_IncludeTotals = 13,
        gartadex_GSTCommonRpt_IncludeTaxItems = 14,
        gartadex_GSTCommonRpt_PostDateCombo = 15,
        gartadex_GSTCommonRpt_PostDateStart = 16,
        gartadex_GSTCommonRpt_PostDateEnd = 17,
    }

    [Guid("18710E90-A3AA-4F6B-8775-24A5F4450AFD")]
    public enum Ebbrep_GenObjects_EA
    {
        /// <summary>
        /// Values 1 to 5 are explicit, so a zero-initialised field of this type holds none of them
        /// until assigned.
        /// </summary>
        gartadex_GenObject_EA_School = 1,
        gartadex_GenObject_EA_AcademicYear = 2,
        gartadex_GenObject_EA_Session = 3,
        gartadex_GenObject_EA_StartTerm = 4,
        gartadex_GenObject_EA_SelectedTerms = 5,
    }

    [Guid("4E94DB33-D5CC-11D3-90BA-00C04F37AA48")]
    public enum Ebbrep_GenericCriteria
    {
        /// <summary>
        /// ReportName 1 and OutputQuery 2 reappear with the same numbers in the grant budget, grant
        /// validation and invoice expense allocation criteria enums, so an int cast from this enum
        /// to one of those lands on the like-named member.
        /// </summary>
        gartadex_GenericCriteria_ReportName = 1,
        gartadex_GenericCriteria_OutputQueryName = 2,
    }

    [Guid("4F10B7D1-D79E-423F-801A-C90627FB51B5")]
    public enum Ebbrep_GlobalAddHolds_SpecificParams
    {
        /// <summary>
        /// Eight contiguous codes, 1 to 8; a zero value names no member.
        /// </summary>
        gartadex_GlobalAddHolds_StudentsProcessed = 1,
        gartadex_GlobalAddHolds_Exceptions = 2,
        gartadex_GlobalAddHolds_RunDate = 3,
        gartadex_GlobalAddHolds_RunBy = 4,
        gartadex_GlobalAddHolds_QueryName = 5,
        gartadex_GlobalAddHolds_QueryType = 6,
        gartadex_GlobalAddHolds_HoldsAdded = 7,
        gartadex_GlobalAddHolds_GradeHeader = 8,
    }

    [Guid("48DB47A2-F414-4602-9AF9-EF5790B2626A")]
    public enum Ebbrep_GrantAnalysis_Criteria
    {
        /// <summary>
        /// Criteria codes run from -1 to -21 without gaps, then jump to -26 for TranCodes. An int
        /// from -22 to -25 still casts to this enum without error, but Enum.IsDefined returns false
        /// for it and it matches no named member.
        /// </summary>
        gartadex_GrantActivity_Criteria_Dates = -1,
        gartadex_GrantActivity_Criteria_ExcludeNoActivityGrants = -2,
        gartadex_GrantActivity_Criteria_IncludeFundedProjects = -3,
        gartadex_GrantActivity_Criteria_TransactionTypes = -4,
        gartadex_GrantActivity_Criteria_Grants = -5,
        gartadex_GrantActivity_Criteria_GrantAttributes = -6,
        gartadex_GrantActivity_Criteria_Funds = -7,
        gartadex_GrantActivity_Criteria_Accounts = -8,
        gartadex_GrantActivity_Criteria_AccountCodes = -9,
        gartadex_GrantActivity_Criteria_AccountAttributes = -10,
        gartadex_GrantActivity_Criteria_Projects = -11,
        gartadex_GrantActivity_Criteria_ProjectAttributes = -12,
        gartadex_GrantActivity_Criteria_Class = -13,
        gartadex_GrantActivity_Criteria_TransactionAttributes = -14,
        gartadex_GrantActivity_Criteria_Journals = -15,
        gartadex_GrantActivity_Criteria_BillingItems = -16,
        gartadex_GrantActivity_Criteria_ReportType = -17,
        /// <summary>
        /// ActivityUsed, ActivityAvailable and ActivityNotUsed are -18 to -20 here, while the
        /// related Ebbrep_GrantAnalysis_GrantInfo members are 0 to 2. A direct cast of -18 to that
        /// enum therefore gives an unnamed value, not ActivityUsed.
        /// </summary>
        gartadex_GrantActivity_Criteria_ActivityUsed = -18,
        gartadex_GrantActivity_Criteria_ActivityAvailable = -19,
        gartadex_GrantActivity_Criteria_ActivityNotUsed = -20,
        gartadex_GrantActivity_Criteria_AccountSegments = -21,
        gartadex_GrantActivity_Criteria_TranCodes = -26,
    }

    [Guid("9F05EA4E-91CB-468F-9899-64B2D44D655E")]
    public enum Ebbrep_GrantAnalysis_DetailControls
    {
        /// <summary>
        /// Detail control codes 1 to 6 are contiguous; see the parameter enum below for how they do
        /// and do not line up with its codes 13 to 18.
        /// </summary>
        gartadex_GrantActivity_DetailControls_ShowDist = 1,
        gartadex_GrantActivity_DetailControls_Characteristics = 2,
        gartadex_GrantActivity_DetailControls_TranTotal = 3,
        gartadex_GrantActivity_DetailControls_ShowCharInMainReportBody = 4,
        gartadex_GrantActivity_DetailControls_NetChange = 5,
        gartadex_GrantActivity_DetailControls_ReimbursementInfo = 6,
    }

    [Guid("C34CA5A5-7568-4974-A438-8F89D510182E")]
    public enum Ebbrep_GrantAnalysis_GenTabControls
    {
        /// <summary>
        /// These members use a GL_GrantActivity prefix, while the criteria enum uses GrantActivity
        /// alone. Codes 1 to 12 pair one for one with the first twelve members of
        /// Ebbrep_GrantAnalysis_SpecificParams. For example, 9 is ExcludeGrantsNoActivity here and
        /// IncludeGrantsNoActivity there.
        /// </summary>
        gartadex_GL_GrantActivity_GenTabControls_ReportType = 1,
        gartadex_GL_GrantActivity_GenTabControls_Date = 2,
        gartadex_GL_GrantActivity_GenTabControls_StartDate = 3,
        gartadex_GL_GrantActivity_GenTabControls_EndDate = 4,
        gartadex_GL_GrantActivity_GenTabControls_StartYear = 5,
        gartadex_GL_GrantActivity_GenTabControls_EndYear = 6,
        gartadex_GL_GrantActivity_GenTabControls_StartPeriod = 7,
        gartadex_GL_GrantActivity_GenTabControls_EndPeriod = 8,
        gartadex_GL_GrantActivity_GenTabControls_ExcludeGrantsNoActivity = 9,
        gartadex_GL_GrantActivity_GenTabControls_IncludeActivityFundedProjects = 10,
        gartadex_GL_GrantActivity_GenTabControls_TransactionTypes = 11,
        gartadex_GL_GrantActivity_GenTabControls_GrantInformation = 12,
    }

    [Guid("7EE0BD68-C474-4A14-9E47-9E210D1E35F3")]
    public enum Ebbrep_GrantAnalysis_GrantInfo
    {
        /// <summary>
        /// This is the only enum here whose first member is 0, so
        /// default(Ebbrep_GrantAnalysis_GrantInfo) and any unset field of this type read as
        /// ActivityUsed rather than an unnamed value. The middle member is spelled Grantactivity
        /// with a lower-case a, and code must use that exact spelling.
        /// </summary>
        gartadex_GrantActivity_GrantInfo_ActivityUsed = 0,
        gartadex_Grantactivity_GrantInfo_ActivityAvailable = 1,
        gartadex_GrantActivity_GrantInfo_ActivityNotAssigned = 2,
    }

    [Guid("94E6D8ED-09D1-440C-8736-659D870D15F4")]
    public enum Ebbrep_GrantAnalysis_Layout
    {
        /// <summary>
        /// Layout field codes 1 to 12 are contiguous and start at 1, so 0 is unnamed.
        /// </summary>
        gartadex_GL_GrantActivity_LayoutFields_TransactionDate = 1,
        gartadex_GL_GrantActivity_LayoutFields_GLTransactionNumber = 2,
        gartadex_GL_GrantActivity_LayoutFields_AccountNumber = 3,
        gartadex_GL_GrantActivity_LayoutFields_AccountDescription = 4,
        gartadex_GL_GrantActivity_LayoutFields_JournalReference = 5,
        gartadex_GL_GrantActivity_LayoutFields_Debit = 6,
        gartadex_GL_GrantActivity_LayoutFields_Credit = 7,
        gartadex_GL_GrantActivity_LayoutFields_NetChange = 8,
        gartadex_GL_GrantActivity_LayoutFields_ReimbursementPct = 9,
        gartadex_GL_GrantActivity_LayoutFields_ReimbursementAmt = 10,
        gartadex_GL_GrantActivity_LayoutFields_Area = 11,
        gartadex_GL_GrantActivity_LayoutFields_CharCol = 12,
    }

    [Guid("BA559CEB-ED6A-423C-8C8F-6CF1CB3B1EA9")]
    public enum Ebbrep_GrantAnalysis_SpecificParams
    {
        /// <summary>
        /// Codes 1 to 12 match the tab-control enum above. Codes 13 to 18 are not simply
        /// DetailControls plus 12: TranTotal is 3 there but ShowTransactionTotal is 16 here, and
        /// ShowCharInMainReportBody 4 pairs by name with ShowCharacteristicsAsCol 15, not with 16.
        /// </summary>
        gartadex_GL_GrantActivity_ReportType = 1,
        gartadex_GL_GrantActivity_Date = 2,
        gartadex_GL_GrantActivity_StartDate = 3,
        gartadex_GL_GrantActivity_EndDate = 4,
        gartadex_GL_GrantActivity_StartYear = 5,
        gartadex_GL_GrantActivity_EndYear = 6,
        gartadex_GL_GrantActivity_StartPeriod = 7,
        gartadex_GL_GrantActivity_EndPeriod = 8,
        gartadex_GL_GrantActivity_IncludeGrantsNoActivity = 9,
        gartadex_GL_GrantActivity_IncludeActivityFundedProjects = 10,
        gartadex_GL_GrantActivity_TransactionType = 11,
        gartadex_GL_GrantActivity_GrantInformation = 12,
        gartadex_GL_GrantActivity_ShowDistCharacteristics = 13,
        gartadex_GL_GrantActivity_Characteristics = 14,
        gartadex_GL_GrantActivity_ShowCharacteristicsAsCol = 15,
        gartadex_GL_GrantActivity_ShowTransactionTotal = 16,
        gartadex_GL_GrantActivity_ShowNetChange = 17,
        gartadex_GL_GrantActivity_ShowReimbursementInfo = 18,
    }

    [Guid("CE6CB154-4C9E-494E-93A6-C8D03FD54BA0")]
    public enum Ebbrep_GrantBudget_Criteria
    {
        /// <summary>
        /// Two positive generic codes sit beside negative report-specific ones from -1 to -28, then
        /// -33 for AcctSegments. That leaves -29 to -32 unnamed, and Enum.IsDefined is false for
        /// them.
        /// </summary>
        gartadex_GrantBudget_Criteria_ReportName = 1,
        gartadex_GrantBudget_Criteria_OutputQuery = 2,
        gartadex_GrantBudget_Criteria_Scenario = -1,
        gartadex_GrantBudget_Criteria_Dates = -2,
        gartadex_GrantBudget_Criteria_IncludeFundedProjects = -3,
        gartadex_GrantBudget_Criteria_TransType = -4,
        gartadex_GrantBudget_Criteria_IncludeBalanceSheet = -5,
        gartadex_GrantBudget_Criteria_Accounts = -6,
        gartadex_GrantBudget_Criteria_AccountCodes = -7,
        gartadex_GrantBudget_Criteria_Class = -8,
        gartadex_GrantBudget_Criteria_Funds = -9,
        gartadex_GrantBudget_Criteria_Grants = -10,
        gartadex_GrantBudget_Criteria_GrantAttributes = -11,
        gartadex_GrantBudget_Criteria_Projects = -12,
        gartadex_GrantBudget_Criteria_AcctAttributes = -13,
        gartadex_GrantBudget_Criteria_ProjAttributes = -14,
        gartadex_GrantBudget_Criteria_IncludeGrantsNoActivity = -15,
        gartadex_GrantBudget_Criteria_Categories = -16,
        gartadex_GrantBudget_Criteria_Journal = -17,
        gartadex_GrantBudget_Criteria_NotYetPosted = -18,
        gartadex_GrantBudget_Criteria_CashFlow = -19,
        gartadex_GrantBudget_Criteria_WorkingCapital = -20,
        gartadex_GrantBudget_Criteria_ProjectType = -21,
        gartadex_GrantBudget_Criteria_ProjectStatus = -22,
        gartadex_GrantBudget_Criteria_ProjectDivision = -23,
        gartadex_GrantBudget_Criteria_ProjectDepartment = -24,
        gartadex_GrantBudget_Criteria_ProjectLocation = -25,
        gartadex_GrantBudget_Criteria_ProjectSecurity = -26,
        gartadex_GrantBudget_Criteria_AccountSecurity = -27,
        gartadex_GrantBudget_Criteria_TranCodes = -28,
        gartadex_GrantBudget_Criteria_AcctSegments = -33,
    }

    [Guid("B33F4929-851B-4173-A0FF-4F58F9707E5C")]
    public enum Ebbrep_GrantBudget_GenTabControls
    {
        /// <summary>
        /// This enum and Ebbrep_GrantBudget_SpecificParams give the same numbers to the same
        /// settings, 1 to 14. For example, 4 is DateCombo in both and 14 is TranTypes in both, so a
        /// control code and its parameter code are equal integers.
        /// </summary>
        gartadex_GrantBudget_GenTabControls_ReportType = 1,
        gartadex_GrantBudget_GenTabControls_Scenario = 2,
        gartadex_GrantBudget_GenTabControls_UseGrantTotalExp = 3,
        gartadex_GrantBudget_GenTabControls_DateCombo = 4,
        gartadex_GrantBudget_GenTabControls_StartDate = 5,
        gartadex_GrantBudget_GenTabControls_EndDate = 6,
        gartadex_GrantBudget_GenTabControls_StartYear = 7,
        gartadex_GrantBudget_GenTabControls_EndYear = 8,
        gartadex_GrantBudget_GenTabControls_StartPeriod = 9,
        gartadex_GrantBudget_GenTabControls_EndPeriod = 10,
        gartadex_GrantBudget_GenTabControls_IncludeFundedProjectActivity = 11,
        gartadex_GrantBudget_GenTabControls_IncludeBalanceSheet = 12,
        gartadex_GrantBudget_GenTabControls_IncludeGrantsNoActivity = 13,
        gartadex_GrantBudget_GenTabControls_TranTypes = 14,
    }

    [Guid("48622876-30BC-44F2-B9E2-F1B8B48CD7DB")]
    public enum Ebbrep_GrantBudget_SpecificParams
    {
        /// <summary>
        /// Here the second member is ScenarioID, while the tab-control enum calls code 2 Scenario;
        /// the number is the same in both.
        /// </summary>
        gartadex_GrantBudget_ReportType = 1,
        gartadex_GrantBudget_ScenarioID = 2,
        gartadex_GrantBudget_UseGrantTotalExp = 3,
        gartadex_GrantBudget_DateCombo = 4,
        gartadex_GrantBudget_StartDate = 5,
        gartadex_GrantBudget_EndDate = 6,
        gartadex_GrantBudget_StartYear = 7,
        gartadex_GrantBudget_EndYear = 8,
        gartadex_GrantBudget_StartPeriod = 9,
        gartadex_GrantBudget_EndPeriod = 10,
        gartadex_GrantBudget_IncludeFundedProjectActivity = 11,
        gartadex_GrantBudget_IncludeBalanceSheet = 12,
        gartadex_GrantBudget_IncludeGrantsNoActivity = 13,
        gartadex_GrantBudget_TranTypes = 14,
    }

    [Guid("47145F57-0D50-4ED2-B670-EA1B98B63FD5")]
    public enum Ebbrep_GrantValidation_Criteria
    {
        /// <summary>
        /// Two positive generic codes are followed by -1 to -9 with no gaps. The flags at -8 and -9
        /// correspond by name to the Duplicate and Separate members numbered 1 and 2 in the
        /// tab-control and parameter enums below.
        /// </summary>
        gartadex_GrantValidation_Criteria_ReportName = 1,
        gartadex_GrantValidation_Criteria_OutputQuery = 2,
        gartadex_GrantValidation_Criteria_Funds = -1,
        gartadex_GrantValidation_Criteria_Accounts = -2,
        gartadex_GrantValidation_Criteria_AccountAttributes = -3,
        gartadex_GrantValidation_Criteria_Categories = -4,
        gartadex_GrantValidation_Criteria_AccountSegments = -5,
        gartadex_GrantValidation_Criteria_Grants = -6,
        gartadex_GrantValidation_Criteria_GrantAttributes = -7,
        gartadex_GrantValidation_Criteria_DuplicateAccounts = -8,
        gartadex_GrantValidation_Criteria_SeperateSectionForFund = -9,
    }

    [Guid("424C24FF-5790-457E-9707-19137A131503")]
    public enum Ebbrep_GrantValidation_GenTabControls
    {
        /// <summary>
        /// The two codes equal those of Ebbrep_GrantValidation_SpecificParams: Duplicate is 1 and
        /// Separate is 2 in both.
        /// </summary>
        gartadex_GrantValidation_GenTabControls_Duplicate = 1,
        gartadex_GrantValidation_GenTabControls_Separate = 2,
    }

    [Guid("C1E97238-F766-4159-9049-33D8FAFBBC64")]
    public enum Ebbrep_GrantValidation_SortOptions
    {
        /// <summary>
        /// Sort codes 1 to 3 are contiguous; zero is unnamed.
        /// </summary>
        gartadex_GrantValidation_SortOption_GrantID = 1,
        gartadex_GrantValidation_SortOption_GrantDescription = 2,
        gartadex_GrantValidation_SortOption_GrantAttribute = 3,
    }

    [Guid("DA7A286E-2E78-4D6C-A520-5C7A18DC1FAD")]
    public enum Ebbrep_GrantValidation_SpecificParams
    {
        gartadex_GrantValidation_Duplicate = 1,
        gartadex_GrantValidation_Separate = 2,
    }

    [Guid("574CF75E-A3D8-45AA-8544-00E3FAD9A99F")]
    public enum Ebbrep_HoldPmt_SpecificParams
    {
        /// <summary>
        /// Due-date and post-date ranges each take three codes, a type selector then start and end:
        /// 1 to 3 for due dates, 4 to 6 for post dates.
        /// </summary>
        gartadex_HoldPmt_DueDateType = 1,
        gartadex_HoldPmt_DueStartDate = 2,
        gartadex_HoldPmt_DueEndDate = 3,
        gartadex_HoldPmt_PostDateType = 4,
        gartadex_HoldPmt_PostStartDate = 5,
        gartadex_HoldPmt_PostEndDate = 6,
    }

    [Guid("4DA297F5-22BF-4BB0-B106-0FC63C110790")]
    public enum Ebbrep_IncludeOptions
    {
        /// <summary>
        /// Include is 2 both here and in Ebbrep_IncludeOptionsWithOnly, but Exclude is 3 here and 1
        /// there. Casting an int from this enum to that one turns Exclude (3) into IncludeOnly and
        /// Ignore (1) into Exclude.
        /// </summary>
        gartadex_IncludeOption_Ignore = 1,
        gartadex_IncludeOption_Include = 2,
        gartadex_IncludeOption_Exclude = 3,
    }

    [Guid("969DDC97-939D-4942-A39A-A31067721053")]
    public enum Ebbrep_IncludeOptionsWithOnly
    {
        gartadex_IncludeOptionWithOnly_Exclude = 1,
        gartadex_IncludeOptionWithOnly_Include = 2,
        gartadex_IncludeOptionWithOnly_IncludeOnly = 3,
    }

    [Guid("C41A00B2-9AAE-4434-8E7B-17A5C7C6A613")]
    public enum Ebbrep_IncludedBudgetAccounts
    {
        /// <summary>
        /// Three account choices, 1 to 3; a value of 0 matches none of them.
        /// </summary>
        gartadex_IncludedBudgetAccounts_All = 1,
        gartadex_IncludedBudgetAccounts_Nominal = 2,
        gartadex_IncludedBudgetAccounts_NetAsset = 3,
    }

    [Guid("9EFCA2AB-F1C2-4AEE-8BF0-F2206A03AA8F")]
    public enum Ebbrep_IncreaseBudget_SpecificParams
    {
        /// <summary>
        /// This is the only member, so Enum.GetValues on this type returns a single value, 1.
        /// </summary>
        gartadex_IncreaseBudget_Percents = 1,
    }

    [Guid("0B5D75E9-0F9C-4F52-83EC-19C30A4269EB")]
    public enum Ebbrep_IndividualNameFormatControls
    {
        /// <summary>
        /// These members use the "gartaDex" casing, with a capital N, which differs from most of the
        /// file. The name is part of the interop surface, so callers must match it exactly.
        /// </summary>
        gartaDex_IndividualNameFormatControls_PrimarySource = 1,
        gartaDex_IndividualNameFormatControls_PrimaryFormat = 2,
        gartaDex_IndividualNameFormatControls_SecondarySource = 3,
        gartaDex_IndividualNameFormatControls_SecondaryFormat = 4,
    }

    [Guid("8BC7CB33-9CD7-4788-B466-D609665AF68E")]
    public enum Ebbrep_InvExpAllocation_Criteria
    {
        /// <summary>
        /// These members use the gartaDex prefix with an upper-case D, as the name-format controls
        /// do, while most other enums here use gartadex. ReportName and OutputQuery keep 1 and 2.
        /// Specific criteria run -1 to -17, then -22, leaving -18 to -21 unnamed.
        /// </summary>
        gartaDex_InvExpAllocation_Criteria_ReportName = 1,
        gartaDex_InvExpAllocation_Criteria_OutputQuery = 2,
        gartaDex_InvExpAllocation_Criteria_InvoicesToInclude = -1,
        gartaDex_InvExpAllocation_Criteria_CreditMemosToInclude = -2,
        gartaDex_InvExpAllocation_Criteria_InvoiceDatesToInclude = -3,
        gartaDex_InvExpAllocation_Criteria_PostDatesToInclude = -4,
        gartaDex_InvExpAllocation_Criteria_PostStatusToInclude = -5,
        gartaDex_InvExpAllocation_Criteria_AccountsToInclude = -6,
        gartaDex_InvExpAllocation_Criteria_FundsToInclude = -7,
        gartaDex_InvExpAllocation_Criteria_ClassesToInclude = -8,
        gartaDex_InvExpAllocation_Criteria_ProjectsToInclude = -9,
        gartaDex_InvExpAllocation_Criteria_VendorsToInclude = -10,
        gartaDex_InvExpAllocation_Criteria_BanksToInclude = -11,
        gartaDex_InvExpAllocation_Criteria_InvoiceAttrsToInclude = -12,
        gartaDex_InvExpAllocation_Criteria_CreditMemoAttrsToInclude = -13,
        gartaDex_InvExpAllocation_Criteria_AccountAttrsToInclude = -14,
        gartaDex_InvExpAllocation_Criteria_ProjectAttrsToInclude = -15,
        gartaDex_InvExpAllocation_Criteria_VendorAttrsToInclude = -16,
        gartaDex_InvExpAllocation_Criteria_TransactionCodesToInclude = -17,
        gartaDex_InvExpAllocation_Criteria_AccountSegmentsToInclude = -22,
    }

    [Guid("EE0494DC-F449-4868-A3B1-76A7C46E2C6D")]
    public enum Ebbrep_InvHist_SpecificParams
    {
        /// <summary>
        /// Invoice-date and due-date ranges take 1 to 3 and 4 to 6, then display flags follow at 7
        /// to 10. GTCharacteristics at 10 is a separate code from Characteristics at 8.
        /// </summary>
        gartadex_InvHist_DateType = 1,
        gartadex_InvHist_StartDate = 2,
        gartadex_InvHist_EndDate = 3,
        gartadex_InvHist_DueDateType = 4,
        gartadex_InvHist_DueStartDate = 5,
        gartadex_InvHist_DueEndDate = 6,
        gartadex_InvHist_ShowDist = 7,
        gartadex_InvHist_Characteristics = 8,
        gartadex_InvHist_ShowTotals = 9,
        gartadex_InvHist_GTCharacteristics = 10,
    }

    [Guid("4C3CE427-2F56-4C7E-9E58-06758A499530")]
    public enum Ebbrep_InvoiceExpAlloc_SpecificParams
    {
        /// <summary>
        /// Codes 1 to 6 follow the same type, start, end pattern as Ebbrep_HoldPmt_SpecificParams,
        /// so 4 is the post-date type selector in both. Display options continue from 7 to 12.
        /// </summary>
        gartadex_InvoiceExpAlloc_TransactionDateType = 1,
        gartadex_InvoiceExpAlloc_TransactionStartDate = 2,
        gartadex_InvoiceExpAlloc_TransactionEndDate = 3,
        gartadex_InvoiceExpAlloc_PostDateType = 4,
        gartadex_InvoiceExpAlloc_PostStartDate = 5,
        gartadex_InvoiceExpAlloc_PostEndDate = 6,
        gartadex_InvoiceExpAlloc_ShowAccountSummary = 7,
        gartadex_InvoiceExpAlloc_ShowDist = 8,
        gartadex_InvoiceExpAlloc_Characteristics = 9,
        gartadex_InvoiceExpAlloc_GTShowDist = 10,
        gartadex_InvoiceExpAlloc_GTCharacteristics = 11,
        gartadex_InvoiceExpAlloc_ShowCharacteristicInMainReportBody = 12,
    }

    [Guid("55801A72-6546-4D2A-A4CD-BAD7AC0C9619")]
    public enum Ebbrep_InvoiceGen_SpecificParams
    {
        /// <summary>
        /// Two include flags sit at 1 and 8. Each is followed by two date ranges, each a combo then
        /// start and end: 2 to 7 cover generated invoice and due dates, and 9 to 14 cover the
        /// scheduled ones.
        /// </summary>
        gartadex_InvoiceGen_IncludeGenerated = 1,
        gartadex_InvoiceGen_DateCombo_GeneratedInvoice = 2,
        gartadex_InvoiceGen_StartDate_GeneratedInvoice = 3,
        gartadex_InvoiceGen_EndDate_GeneratedInvoice = 4,
        gartadex_InvoiceGen_DateCombo_GeneratedDue = 5,
        gartadex_InvoiceGen_StartDate_GeneratedDue = 6,
        gartadex_InvoiceGen_EndDate_GeneratedDue = 7,
        gartadex_InvoiceGen_IncludeScheduled = 8,
        gartadex_InvoiceGen_DateCombo_ScheduledInvoice = 9,
        gartadex_InvoiceGen_StartDate_ScheduledInvoice = 10,
        gartadex_InvoiceGen_EndDate_ScheduledInvoice = 11,
        gartadex_InvoiceGen_DateCombo_ScheduledDue = 12,
        gartadex_InvoiceGen_StartDate_ScheduledDue = 13,
        gartadex_InvoiceGen_EndDate_ScheduledDue = 14,
    }

    [Guid("76E0F3BA-345A-4398-AB13-2D48DCB5B47C")]
    public enum Ebbrep_LabelEnvCards_SortOption
    {
        /// <summary>
        /// Sort codes 1 to 46 run without gaps across vendor, asset, client, student, relationship,
        /// applicant, faculty, individual, organization and employee fields. Every value is
        /// explicit, so a new member needs its own unused number. C# allows two members to share a
        /// value, and if they do, they compare equal and ToString may return either name.
        /// </summary>
        gartadex_Labels_SortOption_Vendor = 1,
        gartadex_Labels_SortOption_ZipCode = 2,
        gartadex_Labels_SortOption_Query = 3,
        gartadex_Labels_SortOption_FAAssets = 4,
        gartadex_Labels_SortOption_FAUSERDEFINEDID = 5,
        gartadex_Labels_SortOption_AssetDesc = 6,
        gartadex_Labels_SortOption_Class = 7,
        gartadex_Labels_SortOption_Department = 8,
        gartadex_Labels_SortOption_Location = 9,
        gartadex_Labels_SortOption_FAVendor = 10,
        gartadex_Labels_SortOption_SerialNo = 11,
        gartadex_Labels_SortOption_ModelNo = 12,
        gartadex_Labels_SortOption_AcquisitionValue = 13,
        gartadex_Labels_SortOption_AcquistionDate = 14,
        gartadex_Labels_SortOption_DisposalDate = 15,
        gartadex_Labels_SortOption_DisposalMethod = 16,
        gartadex_Labels_SortOption_DisposalPrice = 17,
        gartadex_Labels_SortOption_DateInService = 18,
        gartadex_Labels_SortOption_ARClient = 19,
        gartadex_Labels_SortOption_VendorID = 20,
        gartadex_Labels_SortOption_ARClientID = 21,
        gartadex_Labels_SortOption_EAStudent = 22,
        gartadex_Labels_SortOption_EAStudentID = 23,
        gartadex_Labels_SortOption_EARecordName = 24,
        gartadex_Labels_SortOption_EARecordAddressee = 25,
        gartadex_Labels_SortOption_EARecordID = 26,
        gartadex_Labels_SortOption_EARelationshipName = 27,
        gartadex_Labels_SortOption_EARelationship_Addressee = 28,
        gartadex_Labels_SortOption_EARelationship_UserDefinedID = 29,
        gartadex_Labels_SortOption_EARelationship_ZipCode = 30,
        gartadex_Labels_SortOption_EAStudentName = 31,
        gartadex_Labels_SortOption_EAStudentAddressee = 32,
        gartadex_Labels_SortOption_EAApplicantName = 33,
        gartadex_Labels_SortOption_EAApplicantID = 34,
        gartadex_Labels_SortOption_EAApplicantAddressee = 35,
        gartadex_Labels_SortOption_EAFacultyName = 36,
        gartadex_Labels_SortOption_EAFacultyID = 37,
        gartadex_Labels_SortOption_EAFacultyAddressee = 38,
        gartadex_Labels_SortOption_EAIndividualName = 39,
        gartadex_Labels_SortOption_EAIndividualID = 40,
        gartadex_Labels_SortOption_EAIndividualAddressee = 41,
        gartadex_Labels_SortOption_EAOrganizationName = 42,
        gartadex_Labels_SortOption_EAOrganizationID = 43,
        gartadex_Labels_SortOption_PYEmployee = 44,
        gartadex_Labels_SortOption_PYSalutation = 45,
        gartadex_Labels_SortOption_PYEmployeeID = 46,
    }
}
