/*
 * Declares three integer-valued enumerations for report handling: a set of report rules, a large
 * table of report category codes grouped by module prefix, and a filter choosing reports, mail or
 * both. Every member has an explicit number, so the numeric values, not the declaration order or
 * names, are what code passing these enums as integers relies on. Two of the enums carry a GUID
 * attribute, which gives them a fixed type identity when exposed through COM interop.
 */
namespace NORLETEC {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Has no GUID attribute, unlike the other two enums. Its values run 1 to 4 in sequence, so
    /// they are distinct codes rather than bit flags.
    /// </summary>
    public enum Ebbrep_ReportRules {
        
        gartadex_ReportRules_NameExistsPrompt = 1,
        
        gartadex_ReportRules_NameExistsCannotOverWrite = 2,
        
        /// <summary>
        /// Value 3 equals the bitwise OR of the first two rules (1 | 2), so combining those two
        /// with OR would read back as this rule instead.
        /// </summary>
        gartadex_ReportRules_SupportsDoubleSpace = 3,
        
        gartadex_ReportRules_SupportsSelectedOrientation = 4,
    }
    
    /// <summary>
    /// The GUID attribute fixes the type identity used by COM interop, so changing it changes the
    /// type seen by COM clients.
    /// </summary>
    [Guid("F53E1921-F472-11D3-9054-00C04F6501E7")]
    public enum Ebbrep_ReportCategories {
        
        gartadex_Cat_GL_BudgetReports = 1,
        
        gartadex_Cat_GL_FinancialStatements = 2,
        
        gartadex_Cat_GL_JournalAndBatchReports = 3,
        
        gartadex_Cat_GL_MiscellaneousReports = 4,
        
        gartadex_Cat_GL_ProjectReports = 5,
        
        gartadex_Cat_GL_TrialBalanceReports = 6,
        
        gartadex_Cat_GL_ControlReports = 7,
        
        gartadex_Cat_GL_AccountReports = 8,
        
        gartadex_Cat_GL_AllocationReports = 9,
        
        gartadex_Cat_GL_GASB34Reports = 10,
        
        gartadex_Cat_GL_ConsolidiationReports = 11,
        
        gartadex_Cat_GL_CustomReports = 12,
        
        gartadex_Cat_GL_GrantReports = 13,
        
        /// <summary>
        /// The AP block starts at 16 and runs to 22. Each module's own custom-report entry sits
        /// inside its block.
        /// </summary>
        gartadex_Cat_AP_InvoiceReports = 16,
        
        gartadex_Cat_AP_PurchaseOrderReports = 17,
        
        gartadex_Cat_AP_ReconciliationReports = 18,
        
        gartadex_Cat_AP_VendorReports = 19,
        
        gartadex_Cat_AP_Forms = 20,
        
        gartadex_Cat_AP_LabelsEnvelopesCards = 21,
        
        gartadex_Cat_AP_CustomReports = 22,
        
        gartadex_Cat_AR_ActionReports = 31,
        
        gartadex_Cat_AR_ClientReports = 32,
        
        gartadex_Cat_AR_TransactionReports = 33,
        
        gartadex_Cat_AR_AnalysisReports = 34,
        
        gartadex_Cat_AR_ProductAndBillingItemReports = 35,
        
        gartadex_Cat_AR_LabelsEnvelopesCards = 36,
        
        gartadex_Cat_AR_Forms = 38,
        
        gartadex_Cat_AR_CustomReports = 39,
        
        gartadex_Cat_AR_ReconciliationReports = 40,
        
        gartadex_Cat_SB_StudentIndividualOrganizationReports = 46,
        
        gartadex_Cat_SB_AnalysisReports = 47,
        
        gartadex_Cat_SB_TransactionReports = 48,
        
        gartadex_Cat_SB_BillingItemReports = 49,
        
        gartadex_Cat_SB_ActionReports = 50,
        
        gartadex_Cat_SB_LabelsEnvelopesCards = 55,
        
        gartadex_Cat_SB_Forms = 56,
        
        gartadex_Cat_SB_Letters = 58,
        
        gartadex_Cat_SB_ReconciliationReports = 59,
        
        gartadex_Cat_CR_TransactionReports = 62,
        
        gartadex_Cat_CR_ReconciliationReports = 63,
        
        gartadex_Cat_CR_Forms = 65,
        
        gartadex_Cat_CR_CustomReports = 66,
        
        gartadex_Cat_FA_ActionReports = 76,
        
        gartadex_Cat_FA_AssetReports = 77,
        
        gartadex_Cat_FA_TransactionReports = 78,
        
        gartadex_Cat_FA_Labels = 79,
        
        gartadex_Cat_FA_CustomReports = 80,
        
        gartadex_Cat_FA_ReconciliationReports = 81,
        
        gartadex_Cat_BB_BankAccountReports = 91,
        
        gartadex_Cat_BB_DepositReceiptReports = 92,
        
        gartadex_Cat_PY_ActionReports = 106,
        
        gartadex_Cat_PY_ProfilesStatisticalReports = 108,
        
        gartadex_Cat_PY_TransactionReports = 109,
        
        gartadex_Cat_PY_TimeSheetReports = 110,
        
        gartadex_Cat_PY_ReconciliationReports = 111,
        
        gartadex_Cat_PY_Forms = 112,
        
        gartadex_Cat_PY_LabelsEnvelopesCards = 113,
        
        gartadex_Cat_PY_CustomReports = 115,
        
        gartadex_Cat_PY_BankAccountsReports = 116,
        
        /// <summary>
        /// Pivot entries take 93 to 99, between the BB block (91, 92) and the PY block starting at
        /// 106, even though they are declared here after the PY members. Declaration order has no
        /// effect on the values.
        /// </summary>
        gartadex_Cat_PY_PivotReports = 93,
        
        gartadex_Cat_SB_PivotReports = 94,
        
        gartadex_Cat_CR_PivotReports = 95,
        
        gartadex_Cat_FA_PivotReports = 96,
        
        gartadex_Cat_AR_PivotReports = 97,
        
        gartadex_Cat_AP_PivotReports = 98,
        
        gartadex_Cat_GL_PivotReports = 99,
        
        gartadex_Cat_EA_ActionReports = 121,
        
        gartadex_Cat_EA_AttendanceReports = 122,
        
        gartadex_Cat_EA_ChecklistReports = 123,
        
        gartadex_Cat_EA_CourseReports = 124,
        
        gartadex_Cat_EA_ConductReports = 125,
        
        gartadex_Cat_EA_GradeReports = 126,
        
        gartadex_Cat_EA_RequestReports = 127,
        
        gartadex_Cat_EA_ScheduleReports = 128,
        
        gartadex_Cat_EA_StatisticalReports = 129,
        
        gartadex_Cat_EA_StudentReports = 130,
        
        gartadex_Cat_EA_FacultyStaffReports = 131,
        
        gartadex_Cat_EA_MiscellaneousReports = 132,
        
        gartadex_Cat_EA_ApplicantReports = 133,
        
        gartadex_Cat_EA_CustomReport = 134,
        
        gartadex_Cat_EA_AOStatisticalReports = 135,
        
        gartadex_Cat_EA_ROStatisticalReports = 136,
        
        gartadex_Cat_EA_AOActionReports = 137,
        
        gartadex_Cat_EA_Integration = 138,
        
        gartadex_Cat_EA_LabelsEnvelopesCards = 140,
        
        gartadex_Cat_EA_Forms = 141,
        
        gartadex_Cat_EA_Letters_AO = 142,
        
        gartadex_Cat_EA_Letters_RO = 143,
        
        /// <summary>
        /// Value 144 sits after the EA block and is separate from PY_LabelsEnvelopesCards (113), so
        /// the two names are different codes.
        /// </summary>
        gartadex_Cat_PY_LabelsEnvelopes = 144,
    }
    
    /// <summary>
    /// Carries its own GUID for COM interop, separate from the category enum's GUID.
    /// </summary>
    [Guid("43CD76B2-F911-11D3-9055-00C04F6501E7")]
    public enum Ebbrep_ReportCategoryFilters {
        
        gartadex_ReportCategoryFilter_Reports = 1,
        
        gartadex_ReportCategoryFilter_Mail = 2,
        
        /// <summary>
        /// Value 3 numerically equals Reports | Mail (1 | 2), so a caller testing bits 1 and 2
        /// would see both set for this member.
        /// </summary>
        gartadex_ReportCategoryFilter_Both = 3,
    }
}
