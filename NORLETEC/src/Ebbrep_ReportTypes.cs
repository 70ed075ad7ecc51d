namespace NORLETEC
{
    using System.Runtime.InteropServices;

    // Enumerated type wrapping allowed report types.
    [Guid("1AEB1865-D5CA-11D3-90BA-00C04F37AA48")]
    public enum Ebbrep_ReportTypes
    {
        /// <summary>
        /// Report Type - To show PhoneTable.PhoneNotes notes text.
        /// </summary>
        gartadex_Common_NotePadReport = 1,
        /// <summary>
        /// Report Type - To Import data from other applications
        /// </summary>
        gartadex_Common_ImportReport = 2,
        /// <summary>
        /// Report Type - For PhoneTable General Information and Detail information
        /// </summary>
        gartadex_Common_UserProfile = 3,
        /// <summary>
        /// Report Type - For AttributesXref and CounterTable
        /// </summary>
        gartadex_Common_AttributeReport = 4,
        /// <summary>
        /// Report Type - For Code tables and codesxref tables
        /// </summary>
        gartadex_Common_CodetablesReport = 5,
        /// <summary>
        /// Report Type - For Duplicate Search screen
        /// </summary>
        gartadex_Common_DuplicateSearchReport = 6,
        /// <summary>
        /// Report Type - To Import data from other applications
        /// </summary>
        gartadex_REImportReport = 7,
        /// <summary>
        /// Report Type: GlobalChange Report
        /// </summary>
        gartadex_GlobalChangeReport = 47,
        /// <summary>
        /// Reports Definitions summary
        /// GENTAB Report Name - Query Definitions Summary
        /// </summary>
        gartadex_Query_Summary = 48,
        /// <summary>
        /// Grid Reports Summary report
        /// GENTAB Report Name - Grid Reports Report
        /// </summary>
        gartadex_Query_Detail = 49,
        /// <summary>
        /// Report Type - Checks on WSIQ mode (Audit Warning Report)
        /// </summary>
        gartadex_Common_Checks = 50,
        /// <summary>
        /// Report Type - Checks on WSIQ mode (Additional Document Check)
        /// </summary>
        gartadex_Common_CheckAdditionalDocument = 51,
        /// <summary>
        /// Report Type - Queue Profile
        /// </summary>
        gartadex_Common_QueueProfile = 52,
        /// <summary>
        /// Report Type - Queue Validate report
        /// </summary>
        gartadex_Common_QueueValidate = 53,
        /// <summary>
        /// Report Type - Queue control report. The codes in this enum are exposed through COM, so
        /// callers may hold the raw integers; renumbering or reusing a value changes what those
        /// callers ask for.
        /// </summary>
        gartadex_Common_QueueControlReport = 54,
        /// <summary>
        /// Report Type - Salutation Validation
        /// </summary>
        gartadex_Common_SalutationReport = 55,
        /// <summary>
        /// Report Type - Deposit List
        /// </summary>
        gartadex_Common_DepositList = 56,
        /// <summary>
        /// Report Type - Deposit Report
        /// </summary>
        gartadex_Common_DepositReport = 57,
        /// <summary>
        /// Report Type - To show GST
        /// </summary>
        gartadex_Common_GSTCommonRpt = 58,
        /// <summary>
        /// Report Type - To show AR GST
        /// </summary>
        gartadex_Common_ARGSTCommonRpt = 59,
        /// <summary>
        /// Report Type - To show Cash receipts
        /// </summary>
        gartadex_Common_CashReceipts = 60,
        /// <summary>
        /// Report Type - Shows what billing items will be copied (BillingItemManager)
        /// </summary>
        gartadex_Common_CopyBillingItemsReport = 61,
        /// <summary>
        /// Report Type - To Show Transfered Telephone ID's
        /// </summary>
        gartadex_Common_FastControlReport = 62,
        /// <summary>
        /// Report Type - For Telephone tables clean up
        /// </summary>
        gartadex_Common_PhoneTableCleanUpControlReport = 63,
        /// <summary>
        /// Report Type - Budget Adjustments Journal
        /// </summary>
        gartadex_GL_BudgetAdjustmentsJournal = 101,
        /// <summary>
        /// Report Type - Budget adjustments report. Value 104 is skipped between this member and
        /// the next, so the codes in a module need not be contiguous and a loop over a numeric
        /// range cannot list them.
        /// </summary>
        gartadex_GL_BudgetAdjustmentsReport = 102,
        /// <summary>
        /// Report Type - Budget Distribution report
        /// </summary>
        gartadex_GL_BudgetDistributionReport = 103,
        /// <summary>
        /// Report Type - For Balance Sheet
        /// </summary>
        gartadex_GL_BalanceSheet = 105,
        /// <summary>
        /// Report Type - For Income Statement
        /// </summary>
        gartadex_GL_IncomeStatement = 106,
        /// <summary>
        /// Report Type - For Statement of Cash Flow
        /// </summary>
        gartadex_GL_StatementOfCashFlows = 107,
        /// <summary>
        /// Report Type - For Statement of Financial Activities
        /// </summary>
        gartadex_GL_StatementOfFinancialActivities = 108,
        /// <summary>
        /// Report Type - For Statement of Financial Position
        /// </summary>
        gartadex_GL_StatementOfFinancialPosition = 109,
        /// <summary>
        /// Report Type - For Statement of Functional Expenses
        /// </summary>
        gartadex_GL_StatementOfFunctionalExpenses = 110,
        /// <summary>
        /// Report Type - For Working Capital Statement
        /// </summary>
        gartadex_GL_WorkingCapitalStatement = 111,
        /// <summary>
        /// Report Type - To Batch Detail Report
        /// </summary>
        gartadex_GL_BatchDetailReport = 112,
        /// <summary>
        /// Report Type - To Batch Summary Report
        /// </summary>
        gartadex_GL_BatchSummaryReport = 113,
        /// <summary>
        /// Report Type - To Recurring batch detail Report
        /// </summary>
        gartadex_GL_RecurringBatchDetailReport = 114,
        /// <summary>
        /// Report Type - To Recurring batch summary Report
        /// </summary>
        gartadex_GL_RecurringBatchSummaryReport = 115,
        /// <summary>
        /// Report Type - To Transaction journal Report
        /// </summary>
        gartadex_GL_TransactionJournal = 116,
        /// <summary>
        /// Report Type - To Account Profile Report
        /// </summary>
        gartadex_GL_AccountProfile = 117,
        /// <summary>
        /// Report Type - To Fund Profile Report
        /// </summary>
        gartadex_GL_FundProfile = 118,
        /// <summary>
        /// Report Type - General Ledger Report
        /// </summary>
        gartadex_GL_GeneralLedgerReport = 119,
        /// <summary>
        /// Report Type - To Show Project Activity
        /// </summary>
        gartadex_GL_ProjectActivityReport = 121,
        /// <summary>
        /// Report Type - To Show project budget vs actual details
        /// </summary>
        gartadex_GL_ProjectBudgetVersusActualReport = 122,
        /// <summary>
        /// Report Type - To Show project details
        /// </summary>
        gartadex_GL_ProjectDetailReport = 123,
        /// <summary>
        /// Report Type - To Show project profiles
        /// </summary>
        gartadex_GL_ProjectProfileReport = 124,
        /// <summary>
        /// Report Type - To Trial Balance Report
        /// </summary>
        gartadex_GL_TrialBalanceReport = 125,
        /// <summary>
        /// Report Type -  To Beginning balances report.
        /// </summary>
        gartadex_GL_BeginningBalancesReport = 126,
        /// <summary>
        /// Report Type - Chart Of Accounts.
        /// </summary>
        gartadex_GL_ChartOfAccountsReport = 127,
        /// <summary>
        /// Report Type - Validation report for VCO.
        /// </summary>
        gartadex_GL_VCOValidationReport = 128,
        /// <summary>
        /// Report Type - To Show invalid accounts
        /// </summary>
        gartadex_GL_InvalidAccounts = 129,
        /// <summary>
        /// Report Type - To Show Create Accounts Control Report
        /// </summary>
        gartadex_GL_CreateAccountsControlReport = 130,
        /// <summary>
        /// Report Type - To Show Balances Vaildation
        /// </summary>
        gartadex_GL_BalancesValidationReport = 131,
        /// <summary>
        /// Report Type - To Show Merge Budget Control Report
        /// </summary>
        gartadex_GL_MergeBudgetControlReport = 132,
        /// <summary>
        /// Report Type - To show Batch Validation Report
        /// </summary>
        gartadex_GL_BatchValidationReport = 133,
        /// <summary>
        /// Report Type - To Show FYClose Error Report
        /// </summary>
        gartadex_GL_FiscalYearCloseErrorReport = 134,
        /// <summary>
        /// Report Type - To Show FYClose Report
        /// </summary>
        gartadex_GL_FiscalYearCloseReport = 135,
        /// <summary>
        /// Report Type - To Show Finalize budget control Report
        /// </summary>
        gartadex_GL_FinalizeBudgetControlReport = 136,
        /// <summary>
        /// Report Type - To Show delete budgets control Report
        /// </summary>
        gartadex_GL_DeleteBudgetControlReport = 137,
        /// <summary>
        /// Report Type - To Show clear budget control Report
        /// </summary>
        gartadex_GL_ClearBudgetControlReport = 138,
        /// <summary>
        /// Report Type - To Show copy budget control Report
        /// </summary>
        gartadex_GL_CopyBudgetControlReport = 139,
        /// <summary>
        /// Report Type - To Show increase budget control Report
        /// </summary>
        gartadex_GL_IncreaseBudgetControlReport = 140,
        /// <summary>
        /// Report Type - To Show Fee Sceduels
        /// </summary>
        gartadex_GL_FeeScheduleProfile = 141,
        /// <summary>
        /// Report Type - Allocation Pool Profile
        /// </summary>
        gartadex_GL_AllocationPoolProfile = 142,
        /// <summary>
        /// Report Type - For Post Control Report
        /// </summary>
        gartadex_GL_PostControlReport = 143,
        /// <summary>
        /// Report Type - For pre allocation Journal Report
        /// </summary>
        gartadex_GL_PreAllocationReport = 144,
        /// <summary>
        /// Report Type - To Show Exceptions for allocations
        /// </summary>
        gartadex_GL_AllocationExceptionReport = 145,
        /// <summary>
        /// Report Type - For GASB SN
        /// </summary>
        gartadex_GL_GASBStatementOfNetAssets = 146,
        /// <summary>
        /// Report Type - For GASB SN with CF
        /// </summary>
        gartadex_GL_GASBStatementOfNetAssetsCombFundBalSheet = 147,
        /// <summary>
        /// Report Type - For GASB SN with CF - Schedule B
        /// </summary>
        gartadex_GL_GASBStatementOfNetAssetsCombFundBalSheetSchedB = 148,
        /// <summary>
        /// Report Type - For GASB SA
        /// </summary>
        gartadex_GL_GASBStatementOfActivities = 149,
        /// <summary>
        /// Report Type - For GASB SA Schedule B
        /// </summary>
        gartadex_GL_GASBStatementOfActivitiesSchedB = 150,
        /// <summary>
        /// Report Type - For GASB SA with CF
        /// </summary>
        gartadex_GL_GASBStatementOfActivitiesCombFundStatement = 151,
        /// <summary>
        /// Report Type - To Show delete accounts control Report
        /// </summary>
        gartadex_GL_DeleteAccountsControlReport = 152,
        /// <summary>
        /// Report Type - Pivot Table
        /// </summary>
        gartadex_GL_PivotTable = 153,
        /// <summary>
        /// Report Type - To show Cons Map Validation Report
        /// </summary>
        gartadex_GL_ConsMapValidationReport = 154,
        /// <summary>
        /// Report Type - To show Cons Map Export Report
        /// </summary>
        gartadex_GL_ConsMapExportReport = 155,
        /// <summary>
        /// Report Type - To show Subsidiary File Import Report
        /// </summary>
        gartadex_GL_SubsidiaryFileImportReport = 156,
        /// <summary>
        /// Report Type - To Show Consolidation Delete Batches Report
        /// </summary>
        gartadex_GL_ConsDeleteBatchesReport = 157,
        /// <summary>
        /// Custom reportname for GL
        /// </summary>
        gartadex_GL_CustomManagementReport = 158,
        /// <summary>
        /// Report Type - To Show Retranslate Currency Report
        /// </summary>
        gartadex_GL_RetranslateCurrencyReport = 159,
        /// <summary>
        /// Report Type - To Show Currency Revaluation Report
        /// </summary>
        gartadex_GL_CurrencyRevaluationReport = 160,
        /// <summary>
        /// Custom report name - GL
        /// </summary>
        gartadex_GL_CustomReport = 161,
        /// <summary>
        /// Report Type - For pre Interentity allocation Journal Report
        /// </summary>
        gartadex_GL_PreICAllocationReport = 162,
        /// <summary>
        /// Report Type - For Project Financial Statements Report.
        /// </summary>
        gartadex_GL_ProjectFinancialStatementsReport = 163,
        /// <summary>
        /// Report Type - Grant Validation Control Report
        /// </summary>
        gartadex_GL_GrantValidationReport = 164,
        /// <summary>
        /// Report Type - Generate AR Transaction Control Report
        /// </summary>
        gartadex_GL_GenerateARTranControlReport = 165,
        /// <summary>
        /// Report Type - Grant Activity Report
        /// </summary>
        gartadex_GL_GrantActivityReport = 166,
        /// <summary>
        /// Report Type - Grant Budget vs Actual Report
        /// </summary>
        gartadex_GL_GrantBudgetVersusActualReport = 167,
        /// <summary>
        /// Report Type - Vendor profile. Accounts payable codes start at 201, as general ledger
        /// codes start at 101, so each module keeps its own hundred; a new member belongs inside
        /// its module's range and must not reuse a value already taken.
        /// </summary>
        gartadex_AP_VendorProfile = 201,
        /// <summary>
        /// Report Type - Vendor activity report.
        /// </summary>
        gartadex_AP_VendorActivityReport = 202,
        /// <summary>
        /// Report Type - Vendor year to date analysis.
        /// </summary>
        gartadex_AP_VendorYearToDateAnalysis = 203,
        /// <summary>
        /// Report Type - For 1099 Activity Report
        /// </summary>
        gartadex_AP_1099ActivityReport = 204,
        /// <summary>
        /// Report Type - For Open Invoice Report
        /// </summary>
        gartadex_AP_OpenInvoiceReport = 205,
        /// <summary>
        /// Report Type - For Cash Requirements Report
        /// </summary>
        gartadex_AP_CashRequirementsReport = 206,
        /// <summary>
        /// Report Type - For Aged Account Payable Report
        /// </summary>
        gartadex_AP_AgedAccountsPayable = 207,
        /// <summary>
        /// Report Type - For Cash Disbursment Report
        /// </summary>
        gartadex_AP_CashDisbursementJournals = 208,
        /// <summary>
        /// Report Type - For Purchase Journal Report
        /// </summary>
        gartadex_AP_PurchaseJournal = 209,
        /// <summary>
        /// Report Type - For Transaction Register Report
        /// </summary>
        gartadex_AP_TransactionRegister = 210,
        /// <summary>
        /// Report Type - For Credit Memo Register Report
        /// </summary>
        gartadex_AP_CreditMemoReport = 211,
        /// <summary>
        /// Report Type - For Recurring Invoices
        /// </summary>
        gartadex_AP_RecurringInvoiceReport = 212,
        /// <summary>
        /// Report Type - For Invoices On Hold
        /// </summary>
        gartadex_AP_HoldPaymentReport = 213,
        /// <summary>
        /// Report Type - For Invoices Payment History
        /// </summary>
        gartadex_AP_InvoicePaymentHistory = 214,
        /// <summary>
        /// Report Type - For Expence Allocatoin Report
        /// </summary>
        gartadex_AP_InvoiceExpenseAllocationReport = 215,
        /// <summary>
        /// Report Type - For account distribution report
        /// </summary>
        gartadex_AP_AccountDistributionReport = 216,
        /// <summary>
        /// Report Type - For project distribution report
        /// </summary>
        gartadex_AP_ProjectDistributionReport = 217,
        /// <summary>
        /// Report Type - For Show PO Detail Report
        /// </summary>
        gartadex_AP_PurchaseOrderDetailReport = 218,
        /// <summary>
        /// Report Type - For Show PO Register Report
        /// </summary>
        gartadex_AP_PurchaseOrderRegister = 219,
        /// <summary>
        /// Report Type - For Anticipated Delivery Report
        /// </summary>
        gartadex_AP_AnticipatedDeliveries = 220,
        /// <summary>
        /// Report Type - For Overdue Shipment Report
        /// </summary>
        gartadex_AP_OverdueShipments = 221,
        /// <summary>
        /// Report Type - For Receipt Report
        /// </summary>
        gartadex_AP_ReceiptReport = 222,
        /// <summary>
        /// Report Type - Receipts register.
        /// </summary>
        gartadex_AP_ReceiptsRegister = 223,
        /// <summary>
        /// Report Type - For Open PO Report
        /// </summary>
        gartadex_AP_OpenPurchaseOrders = 224,
        /// <summary>
        /// Report Type - For Requisition Report
        /// </summary>
        gartadex_AP_RequisitionRegister = 225,
        /// <summary>
        /// Report Type - For PO History Report
        /// </summary>
        gartadex_AP_PurchaseOrderHistory = 226,
        /// <summary>
        /// Report Type - For PO Summary Report
        /// </summary>
        gartadex_AP_PurchaseOrderSummary = 227,
        /// <summary>
        /// Report Type - For Balanket PO Report
        /// </summary>
        gartadex_AP_BlanketPurchaseOrders = 228,
        /// <summary>
        /// Report Type - For Encumbrance Report
        /// </summary>
        gartadex_AP_EncumbranceReport = 229,
        /// <summary>
        /// Report Type - Invoice generation report.
        /// </summary>
        gartadex_AP_InvoiceGenerationReport = 230,
        /// <summary>
        /// Report Type - For open requisition Report
        /// </summary>
        gartadex_AP_OpenRequisitions = 231,
        /// <summary>
        /// Report Type - For VAT Analysis
        /// </summary>
        gartadex_AP_VATAnalysisReport = 232,
        /// <summary>
        /// Report Type - For AP reconcialiation report
        /// </summary>
        gartadex_AP_BatchReconciliationReport = 233,
        /// <summary>
        /// Report Type - For Product and Billing 
        /// </summary>
        gartadex_AP_ProductListReport = 234,
        /// <summary>
        /// Report Type - For products in AP
        /// </summary>
        gartadex_AP_ProductProfileReport = 235,
        /// <summary>
        /// Report Type - For Duplicate Vendor Tax Id
        /// </summary>
        gartadex_AP_DuplicateVendorReport = 236,
        /// <summary>
        /// Report Type - Recurring Invoices Control Report
        /// </summary>
        gartadex_AP_RecurringInvoiceControlReport = 237,
        /// <summary>
        /// Report Type - Close Purchase Order Control Report
        /// </summary>
        gartadex_AP_ClosePurchaseOrdersControlReport = 238,
        /// <summary>
        /// Report Type - For Purge Vendor Activity Report
        /// </summary>
        gartadex_AP_PurgeVendorActivityReport = 239,
        /// <summary>
        /// Report Type - For Purge Vendor Control Report
        /// </summary>
        gartadex_AP_PurgeVendorsReport = 240,
        /// <summary>
        /// Report Type - Pivot Table
        /// </summary>
        gartadex_AP_PivotTable = 241,
        /// <summary>
        /// Report Type - Requisition List
        /// </summary>
        gartadex_AP_RequisitionList = 242,
        /// <summary>
        /// Report Type - Requisition Profile
        /// </summary>
        gartadex_AP_RequisitionProfile = 243,
        /// <summary>
        /// Report Type - Requisition Detail
        /// </summary>
        gartadex_AP_RequisitionDetail = 245,
        /// <summary>
        /// Report Type - AP consolidation Report
        /// </summary>
        gartadex_AP_ConsolidationReport = 246,
        /// <summary>
        /// Report Type - Custom reports for AP
        /// </summary>
        gartadex_AP_CustomReport = 247,
        /// <summary>
        /// Report Type - AP Reconciliation Report: Account Distribution Reconciliation
        /// </summary>
        gartadex_AP_AccountDistributionReconciliation = 248,
        /// <summary>
        /// Report Type - AP Reconciliation Report: Open Invoice Reconciliation
        /// </summary>
        gartadex_AP_OpenInvoiceReconciliation = 249,
        /// <summary>
        /// Report Type - AP Reconciliation Report: Transaction Register Reconciliation
        /// </summary>
        gartadex_AP_TransactionRegisterReconciliation = 250,
        /// <summary>
        /// Report Type - For 1099 (LDLF)
        /// </summary>
        gartadex_AP_1099Forms = 271,
        /// <summary>
        /// Report Type - For PO (LDLF)
        /// </summary>
        gartadex_AP_PurchaseOrders = 272,
        /// <summary>
        /// Report Type - For Labels (LDLF)
        /// </summary>
        gartadex_AP_Labels = 273,
        /// <summary>
        /// Report Type - For Label Truncation Report (LDLF)
        /// </summary>
        gartadex_AP_LabelTruncationReport = 274,
        /// <summary>
        /// Report Type - For PrintEnvelopes (LDLF)
        /// </summary>
        gartadex_AP_Envelopes = 275,
        /// <summary>
        /// Report Type - For PrintCards (LDLF)
        /// </summary>
        gartadex_AP_Cards = 276,
        /// <summary>
        /// Report Type - Action listing. Accounts receivable codes start at 300 while accounts
        /// payable codes end at 276, so values between 277 and 299 belong to no member here.
        /// </summary>
        gartadex_AR_ActionListing = 300,
        /// <summary>
        /// Report Type - Action summary report.
        /// </summary>
        gartadex_AR_ActionSummaryReport = 301,
        /// <summary>
        /// Report Type - Actions by association report.
        /// </summary>
        gartadex_AR_ActionsByAssociationReport = 302,
        /// <summary>
        /// Report Type - For Customer Profile
        /// </summary>
        gartadex_AR_ClientProfile = 303,
        /// <summary>
        /// Report Type - Client statistics.
        /// </summary>
        gartadex_AR_ClientStatistics = 304,
        /// <summary>
        /// Report Type - For Customer Activity Report
        /// </summary>
        gartadex_AR_ClientActivityReport = 305,
        /// <summary>
        /// Report Type - For Customer Balance Report
        /// </summary>
        gartadex_AR_ClientBalanceReport = 306,
        /// <summary>
        /// Report Type - Invoice report. Values 307 and 308 are skipped before this member.
        /// </summary>
        gartadex_AR_InvoiceReport = 309,
        /// <summary>
        /// Report Type - Recurring invoice report. Value 310 is skipped before this member.
        /// </summary>
        gartadex_AR_RecurringInvoiceReport = 311,
        /// <summary>
        /// Report Type - For Transaction List Report
        /// </summary>
        gartadex_AR_TransactionList = 312,
        /// <summary>
        /// Report Type - For UnAppliedCredit Report
        /// </summary>
        gartadex_AR_UnappliedCreditReport = 313,
        /// <summary>
        /// Report Type - For Account Distribution Report
        /// </summary>
        gartadex_AR_AccountDistribution = 314,
        /// <summary>
        /// Report Type - For Aged Accounts Receivable
        /// </summary>
        gartadex_AR_AgedAccountsReceivable = 315,
        /// <summary>
        /// Report Type - For Open Item Report
        /// </summary>
        gartadex_AR_OpenItemReport = 316,
        /// <summary>
        /// Report Type - Project Distribution Report
        /// </summary>
        gartadex_AR_ProjectDistribution = 317,
        /// <summary>
        /// Report Type - For Sales Tax Report
        /// </summary>
        gartadex_AR_SalesTaxReport = 318,
        /// <summary>
        /// Report Type - For Sales And Service Analysis Report
        /// </summary>
        gartadex_AR_SalesAndServiceAnalysisReport = 319,
        /// <summary>
        /// Report Type - For Sales And Service Trend Analysis Report
        /// </summary>
        gartadex_AR_SalesAndServiceTrendAnalysisReport = 320,
        /// <summary>
        /// Report Type - For Product And Billing Item List Report
        /// </summary>
        gartadex_AR_ProductAndBillingItemList = 321,
        /// <summary>
        /// Report Type - For Product And Billing Item Report
        /// </summary>
        gartadex_AR_ProductAndBillingItemReport = 322,
        /// <summary>
        /// Report Type - Pivot Table
        /// </summary>
        gartadex_AR_PivotTable = 323,
        /// <summary>
        /// Report Type - To Show Add Transaction Control Report
        /// </summary>
        gartadex_AR_AddTransactionsControlReport = 324,
        /// <summary>
        /// Report Type -  To Show Calculate Late Charge Control Report
        /// </summary>
        gartadex_AR_CalcFinanceLateChargeControlReport = 325,
        /// <summary>
        /// Report Type -  To Client Activity List
        /// </summary>
        gartadex_AR_ClientActivityList = 326,
        /// <summary>
        /// Report Type - Custom reports for AR
        /// </summary>
        gartadex_AR_CustomReport = 327,
        /// <summary>
        /// Report Type - EFT report.
        /// </summary>
        gartadex_AR_EFTReport = 328,
        /// <summary>
        /// Report Type - AR Reconciliation Report: Account Distribution Reconciliation
        /// </summary>
        gartadex_AR_AccountDistributionReconciliation = 329,
        /// <summary>
        /// Report Type - AR Reconciliation Report: Aged Accounts Receivable Reconciliation
        /// </summary>
        gartadex_AR_AgedAccountsReceivableReconciliation = 330,
        /// <summary>
        /// Report Type - AR Reconciliation Report: Deposit List Reconciliation
        /// </summary>
        gartadex_AR_DepositListReconciliation = 331,
        /// <summary>
        /// Report Type - AR Reconciliation Report: Open Item Reconciliation
        /// </summary>
        gartadex_AR_OpenItemReconciliation = 332,
        /// <summary>
        /// Report Type - Labels. The printed forms for accounts receivable start at 371, apart from
        /// the list and control reports that run from 300 to 332.
        /// </summary>
        gartadex_AR_Labels = 371,
        /// <summary>
        /// Report Type - Label truncation report.
        /// </summary>
        gartadex_AR_LabelTruncationReport = 372,
        /// <summary>
        /// Report Type - Envelopes.
        /// </summary>
        gartadex_AR_Envelopes = 373,
        /// <summary>
        /// Report Type - Cards.
        /// </summary>
        gartadex_AR_Cards = 374,
        /// <summary>
        /// Report Type - Debit memo.
        /// </summary>
        gartadex_AR_DebitMemo = 375,
        /// <summary>
        /// Report Type - Credit memo.
        /// </summary>
        gartadex_AR_CreditMemo = 376,
        /// <summary>
        /// Report Type - Receipt.
        /// </summary>
        gartadex_AR_ARReceipt = 377,
        /// <summary>
        /// Report Type - Invoice. Value 378 is skipped before this member.
        /// </summary>
        gartadex_AR_Invoice = 379,
        /// <summary>
        /// Report Type - Deposit ticket.
        /// </summary>
        gartadex_AR_DepositTicket = 380,
        /// <summary>
        /// Report Type - Statement.
        /// </summary>
        gartadex_AR_Statement = 381,
        /// <summary>
        /// Report Type - Single statement.
        /// </summary>
        gartadex_AR_SingleStatement = 382,
        /// <summary>
        /// Report Type - Action listing. The SB codes start at 401, and no member in this enum has
        /// the value 400.
        /// </summary>
        gartadex_SB_ActionListing = 401,
        /// <summary>
        /// Report Type - Action summary report.
        /// </summary>
        gartadex_SB_ActionSummaryReport = 402,
        /// <summary>
        /// Report Type - Actions by association report.
        /// </summary>
        gartadex_SB_ActionsByAssociationReport = 403,
        /// <summary>
        /// Report Type - For Product and billing item list report
        /// </summary>
        gartadex_SB_BillingItemList = 404,
        /// <summary>
        /// Report Type - For Product and billing item profile report
        /// </summary>
        gartadex_SB_BillingItemReport = 405,
        /// <summary>
        /// Report Type - Student profile. Values 406 to 409 are skipped before this member.
        /// </summary>
        gartadex_SB_StudentProfile = 410,
        /// <summary>
        /// Report Type - Individual profile.
        /// </summary>
        gartadex_SB_IndividualProfile = 411,
        /// <summary>
        /// Report Type - Organization profile.
        /// </summary>
        gartadex_SB_OrganizationProfile = 412,
        /// <summary>
        /// Report Type - For Record Statistics
        /// </summary>
        gartadex_SB_RecordStatisticsReport = 413,
        /// <summary>
        /// Report Type - For Aged Accounts Receivable Report
        /// </summary>
        gartadex_SB_AgedAccountsReceivable = 414,
        /// <summary>
        /// Report Type - Account activity report.
        /// </summary>
        gartadex_SB_AccountActivityReport = 415,
        /// <summary>
        /// Report Type - Account Distribution Report
        /// </summary>
        gartadex_SB_AccountDistributionReport = 416,
        /// <summary>
        /// Report Type - Project distribution report.
        /// </summary>
        gartadex_SB_ProjectDistributionReport = 417,
        /// <summary>
        /// Report Type - EFT report.
        /// </summary>
        gartadex_SB_EFTReport = 418,
        /// <summary>
        /// Report Type - For Transaction List Report
        /// </summary>
        gartadex_SB_TransactionList = 419,
        /// <summary>
        /// Report Type - Account balance report.
        /// </summary>
        gartadex_SB_AccountBalanceReport = 420,
        /// <summary>
        /// Report Type - For Sales Tax Report
        /// </summary>
        gartadex_SB_SalesTaxReport = 421,
        /// <summary>
        /// Report Type - Family directory.
        /// </summary>
        gartadex_SB_FamilyDirectory = 422,
        /// <summary>
        /// Report Type - Financial aid schedule detail report.
        /// </summary>
        gartadex_SB_FinancialAidScheduleDetailReport = 423,
        /// <summary>
        /// Report Type - Financial aid schedule summary report.
        /// </summary>
        gartadex_SB_FinancialAidScheduleSummaryReport = 424,
        /// <summary>
        /// Report Type - For UnAppliedCredit Report
        /// </summary>
        gartadex_SB_UnappliedCreditReport = 425,
        /// <summary>
        /// Report Type - Payment responsibility report.
        /// </summary>
        gartadex_SB_PaymentResponsibilityReport = 426,
        /// <summary>
        /// Report Type - For Advance Deposit Report
        /// </summary>
        gartadex_SB_AdvanceDepositReport = 427,
        /// <summary>
        /// Report Type - For Tuition Refund Plan Report
        /// </summary>
        gartadex_SB_TuitionRefundPlanReport = 428,
        /// <summary>
        /// Report Type - Custom reports for SB
        /// </summary>
        gartadex_SB_CustomReport = 433,
        /// <summary>
        /// Report Type - For Sales And Service Analysis Report
        /// </summary>
        gartadex_SB_SalesAndServiceAnalysisReport = 435,
        /// <summary>
        /// Report Type - For Sales And Service Trend Analysis Report
        /// </summary>
        gartadex_SB_SalesAndServiceTrendAnalysisReport = 436,
        /// <summary>
        /// Report Type - For Projected Charges Report
        /// </summary>
        gartadex_SB_ProjectedChargesReport = 437,
        /// <summary>
        /// Report Type - For Open Item Report
        /// </summary>
        gartadex_SB_OpenItemReport = 438,
        /// <summary>
        /// Report Type - Print ID cards. Value 439 is skipped before this member.
        /// </summary>
        gartadex_SB_SSMPrintIDCards = 440,
        /// <summary>
        /// Report Type - To Show Promote Students Control Report
        /// </summary>
        gartadex_SB_PromoteStudentsControlReport = 441,
        /// <summary>
        /// Report Type - To Show Generate Transactions Report
        /// </summary>
        gartadex_SB_GenerateTransactionsReport = 442,
        /// <summary>
        /// Report Type - To Show Generate Automatic Payment Control Report
        /// </summary>
        gartadex_SB_GenerateAutoPymtsControl = 443,
        /// <summary>
        /// Report Type - To Show Create FinAids Control Report
        /// </summary>
        gartadex_SB_CreateFinAidsControl = 444,
        /// <summary>
        /// Report Type - Tuition management service control report.
        /// </summary>
        gartadex_SB_TuitionManagementServiceControlReport = 445,
        /// <summary>
        /// Report Type - Load students control report.
        /// </summary>
        gartadex_SB_LoadStudentsControlReport = 446,
        /// <summary>
        /// Report Type - Load transactions control report.
        /// </summary>
        gartadex_SB_LoadTransactionsControlReport = 447,
        /// <summary>
        /// Report Type - Financial aid import control report.
        /// </summary>
        gartadex_SB_FinAidImpControl = 448,
        /// <summary>
        /// Report Type - Generate 1098-T forms.
        /// </summary>
        gartadex_SB_Generate1098Ts = 449,
        /// <summary>
        /// Report Type - SB Reconciliation Report: Account Distribution Reconciliation
        /// </summary>
        gartadex_SB_AccountDistributionReconciliation = 450,
        /// <summary>
        /// Report Type - SB Reconciliation Report: Aged Accounts Receivable Reconciliation
        /// </summary>
        gartadex_SB_AgedAccountsReceivableReconciliation = 451,
        /// <summary>
        /// Report Type - SB Reconciliation Report: Deposit List Reconciliation
        /// </summary>
        gartadex_SB_DepositListReconciliation = 452,
        /// <summary>
        /// Report Type - SB Reconciliation Report: Open Item Reconciliation
        /// </summary>
        gartadex_SB_OpenItemReconciliation = 453,
        /// <summary>
        /// Report Type - Financial aid export control report.
        /// </summary>
        gartadex_SB_FinAidExpControl = 454,
        /// <summary>
        /// Report Type - Delete transactions control report.
        /// </summary>
        gartadex_SB_DeleteTransactionsControl = 455,
        /// <summary>
        /// Report Type - Labels. The SB printed forms start at 471; the list and control reports
        /// run from 401 to 455.
        /// </summary>
        gartadex_SB_Labels = 471,
        /// <summary>
        /// Report Type - Label truncation report.
        /// </summary>
        gartadex_SB_LabelTruncationReport = 472,
        /// <summary>
        /// Report Type - Envelopes.
        /// </summary>
        gartadex_SB_Envelopes = 473,
        /// <summary>
        /// Report Type - Cards.
        /// </summary>
        gartadex_SB_Cards = 474,
        /// <summary>
        /// Report Type - Debit memo.
        /// </summary>
        gartadex_SB_DebitMemo = 475,
        /// <summary>
        /// Report Type - Credit memo.
        /// </summary>
        gartadex_SB_CreditMemo = 476,
        /// <summary>
        /// Report Type - Receipt.
        /// </summary>
        gartadex_SB_Receipt = 477,
        /// <summary>
        /// Report Type - Statement. Values 478 and 479 are skipped before this member.
        /// </summary>
        gartadex_SB_Statement = 480,
        /// <summary>
        /// Report Type - Single statement.
        /// </summary>
        gartadex_SB_SingleStatement = 481,
        /// <summary>
        /// Report Type - Statement of annual charges.
        /// </summary>
        gartadex_SB_StatementOfAnnualCharges = 482,
        /// <summary>
        /// Report Type - Dunning letters. Values 483 and 484 are skipped before this member.
        /// </summary>
        gartadex_SB_DunningLetters = 485,
        /// <summary>
        /// Report Type - 1098-T forms.
        /// </summary>
        gartadex_SB_1098Ts = 486,
        /// <summary>
        /// Report Type - For Deposit Tickets (LDLF)
        /// </summary>
        gartadex_CR_DepositTickets = 501,
        /// <summary>
        /// Report Type - For Receipts (LDLF)
        /// </summary>
        gartadex_CR_Receipts = 502,
        /// <summary>
        /// Report Type - For Cash Receipts Report
        /// </summary>
        gartadex_CR_CashReceiptsReport = 503,
        /// <summary>
        /// Report Type - For Deposit Summary Report
        /// </summary>
        gartadex_CR_DepositSummary = 504,
        /// <summary>
        /// Report Type - To Account Distribution Report
        /// </summary>
        gartadex_CR_AccountDistributionReport = 505,
        /// <summary>
        /// Report Type - For Cash Receipt Journal Report
        /// </summary>
        gartadex_CR_CashReceiptsJournal = 506,
        /// <summary>
        /// Report Type - For project distribution report
        /// </summary>
        gartadex_CR_ProjectDistributionReport = 507,
        /// <summary>
        /// Report Type - Pivot Table
        /// </summary>
        gartadex_CR_PivotTable = 508,
        /// <summary>
        /// Report Type - Custom reports for CR
        /// </summary>
        gartadex_CR_CustomReport = 509,
        /// <summary>
        /// Report Type - CR Reconciliation Report: Account Distribution Reconciliation
        /// </summary>
        gartadex_CR_AccountDistributionReconciliation = 510,
        /// <summary>
        /// Report Type - CR Reconciliation Report: Deposit List Reconciliation
        /// </summary>
        gartadex_CR_DepositListReconciliation = 511,
        /// <summary>
        /// Report Type - Action listing. The FA codes start at 600.
        /// </summary>
        gartadex_FA_ActionListing = 600,
        /// <summary>
        /// Report Type - Action summary report.
        /// </summary>
        gartadex_FA_ActionSummaryReport = 601,
        /// <summary>
        /// Report Type - Actions by association report.
        /// </summary>
        gartadex_FA_ActionsByAssociationReport = 602,
        /// <summary>
        /// Report Type - For Asset Profile Report
        /// </summary>
        gartadex_FA_AssetProfileReport = 603,
        /// <summary>
        /// Report Type - For Asset Listing Report
        /// </summary>
        gartadex_FA_AssetListing = 604,
        /// <summary>
        /// Report Type - For Acquistion Report
        /// </summary>
        gartadex_FA_AcquisitionReport = 605,
        /// <summary>
        /// Report Type - For Booke Value Report
        /// </summary>
        gartadex_FA_BookValueReport = 606,
        /// <summary>
        /// Report Type - For Disposal Gain Loss Report
        /// </summary>
        gartadex_FA_DisposalGainLossReport = 607,
        /// <summary>
        /// Report Type - For Mid Quarter Convention Test Report
        /// </summary>
        gartadex_FA_MidQuarterConventionTestReport = 608,
        /// <summary>
        /// Report Type - Account distribution report.
        /// </summary>
        gartadex_FA_AccountDistributionReport = 609,
        /// <summary>
        /// Report Type - Project distribution report.
        /// </summary>
        gartadex_FA_ProjectDistributionReport = 610,
        /// <summary>
        /// Report Type - For Year To Date Depreciation Report
        /// </summary>
        gartadex_FA_YearToDateDepreciationReport = 611,
        /// <summary>
        /// Report Type - For Depreciation Transaction Report
        /// </summary>
        gartadex_FA_DepreciationTransactionReport = 612,
        /// <summary>
        /// Report Type - For Depreciation Summary Report
        /// </summary>
        gartadex_FA_DepreciationSummaryReport = 613,
        /// <summary>
        /// Report Type - For Projected Depreciation Report
        /// </summary>
        gartadex_FA_ProjectedDepreciationReport = 614,
        /// <summary>
        /// Report Type - For Form4562 Depreciation Summary Report
        /// </summary>
        gartadex_FA_Form4562DepreciationSummaryReport = 615,
        /// <summary>
        /// Report Type - To Asset Move History
        /// </summary>
        gartadex_FA_AssetMoveHistory = 616,
        /// <summary>
        /// Report Type - To Asset Location Report
        /// </summary>
        gartadex_FA_AssetLocationReport = 617,
        /// <summary>
        /// Report Type - Purge assets control report.
        /// </summary>
        gartadex_FA_PurgeAssetsControlReport = 618,
        /// <summary>
        /// Report Type - For Labels (LDLF)
        /// </summary>
        gartadex_FA_Labels = 619,
        /// <summary>
        /// Report Type - For Label Truncation Report (LDLF)
        /// </summary>
        gartadex_FA_LabelTruncationReport = 620,
        /// <summary>
        /// Report Type - To Show Generate Transactions Control Report to Depreciate Assets
        /// </summary>
        gartadex_FA_DepreciateAssetsControlReport = 621,
        /// <summary>
        /// Report Type - Asset inventory control report.
        /// </summary>
        gartadex_FA_AssetInventoryControlReport = 622,
        /// <summary>
        /// Report Type - Asset inventory update asset.
        /// </summary>
        gartadex_FA_AssetInventoryUpdateAsset = 623,
        /// <summary>
        /// Report Type - Pivot Table
        /// </summary>
        gartadex_FA_PivotTable = 624,
        /// <summary>
        /// Report Type - Custom reports for FA
        /// </summary>
        gartadex_FA_CustomReport = 625,
        /// <summary>
        /// Report Type - FA Reconciliation Report: Account Distribution Reconciliation
        /// </summary>
        gartadex_FA_AccountDistributionReconciliation = 626,
        /// <summary>
        /// Report Type - FA Reconciliation Report: Year To Date Depreciation Reconciliation
        /// </summary>
        gartadex_FA_YearToDateDepreciationReconciliation = 627,
        /// <summary>
        /// Report Type - For Transaction Report
        /// </summary>
        gartadex_BR_TransactionReport = 701,
        /// <summary>
        /// Report Type - For Bank Summary Report
        /// </summary>
        gartadex_BR_BankSummaryReport = 703,
        /// <summary>
        /// Report Type - For System Analysis Report
        /// </summary>
        gartadex_BR_SystemAnalysisReport = 704,
        /// <summary>
        /// Report Type - For Bank Current Account Register
        /// </summary>
        gartadex_BR_RegisterReport = 705,
        /// <summary>
        /// Report Type - For Bank Reconciliation Report
        /// </summary>
        gartadex_BR_BankReconciliationReport = 706,
        /// <summary>
        /// Report Type - For Bank Profile Report
        /// </summary>
        gartadex_BR_BankProfileReport = 707,
        /// <summary>
        /// Report Type - For Payment Profile
        /// </summary>
        gartadex_BR_PaymentProfileReport = 708,
        /// <summary>
        /// Report Type - For Purge Voided Payments Control Report
        /// </summary>
        gartadex_BR_PurgeVoidedPaymentsReport = 709,
        /// <summary>
        /// Report Type - For E-Clear Transactions Report
        /// </summary>
        gartadex_BR_EClearTransactionsReport = 710,
        /// <summary>
        /// Report Type - Action listing. The PY codes start at 801.
        /// </summary>
        gartadex_PY_ActionListing = 801,
        /// <summary>
        /// Report Type - Actions by association report.
        /// </summary>
        gartadex_PY_ActionsByAssociationReport = 802,
        /// <summary>
        /// Report Type - Action summary.
        /// </summary>
        gartadex_PY_ActionSummary = 803,
        /// <summary>
        /// Report Type - For Attendance Statistical Report
        /// </summary>
        gartadex_PY_AttendanceStatisticalReport = 804,
        /// <summary>
        /// Report Type - For Attendance Status Report
        /// </summary>
        gartadex_PY_AttendanceStatusReport = 805,
        /// <summary>
        /// Report Type - For Attendance Ranking
        /// </summary>
        gartadex_PY_EmployeeAttendanceRanking = 806,
        /// <summary>
        /// Report Type - For Employee Profile
        /// </summary>
        gartadex_PY_EmployeeProfile = 807,
        /// <summary>
        /// Report Type - For Other Pay Profile
        /// </summary>
        gartadex_PY_OtherPayProfile = 808,
        /// <summary>
        /// Report Type - For Reduction And Deduction Profile
        /// </summary>
        gartadex_PY_ReductionDeductionProfile = 809,
        /// <summary>
        /// Report Type - For 941 Tax Report
        /// </summary>
        gartadex_PY_941TaxReport = 810,
        /// <summary>
        /// Report Type - Account distribution report.
        /// </summary>
        gartadex_PY_AccountDistributionReport = 811,
        /// <summary>
        /// Report Type - For Adjusted Gross Wage Report
        /// </summary>
        gartadex_PY_AdjustedGrossWageReport = 812,
        /// <summary>
        /// Report Type - For Department Expense Report
        /// </summary>
        gartadex_PY_DepartmentalExpenseReport = 813,
        /// <summary>
        /// Report Type - For Earning Register
        /// </summary>
        gartadex_PY_EarningsRegister = 814,
        /// <summary>
        /// Report Type - Employee attendance history.
        /// </summary>
        gartadex_PY_EmployeeAttendanceHistory = 815,
        /// <summary>
        /// Report Type - For Employee Payroll History
        /// </summary>
        gartadex_PY_EmployeePayrollHistory = 816,
        /// <summary>
        /// Report Type - Event report.
        /// </summary>
        gartadex_PY_EventReport = 817,
        /// <summary>
        /// Report Type - For Federal Unemployment Report
        /// </summary>
        gartadex_PY_FederalUnemploymentReport = 818,
        /// <summary>
        /// Report Type - For Flex Spending Plan Report
        /// </summary>
        gartadex_PY_FlexSpendingPlanReport = 819,
        /// <summary>
        /// Report Type - For Hours Worked Report
        /// </summary>
        gartadex_PY_HoursWorkedReport = 820,
        /// <summary>
        /// Report Type - For Local Taxes Report
        /// </summary>
        gartadex_PY_LocalTaxReport = 821,
        /// <summary>
        /// Report Type - For Payroll Report
        /// </summary>
        gartadex_PY_PayrollReport = 822,
        /// <summary>
        /// Report Type - For project distribution report
        /// </summary>
        gartadex_PY_ProjectDistributionReport = 823,
        /// <summary>
        /// Report Type - For Reduction Deduction Report
        /// </summary>
        gartadex_PY_ReductionDeductionRegister = 824,
        /// <summary>
        /// Report Type - For State Disability Insurance Report
        /// </summary>
        gartadex_PY_StateDisabilityInsuranceReport = 825,
        /// <summary>
        /// Report Type - For State Taxes Report
        /// </summary>
        gartadex_PY_StateTaxReport = 826,
        /// <summary>
        /// Report Type - For State Unemployment Report
        /// </summary>
        gartadex_PY_StateUnemploymentReport = 827,
        /// <summary>
        /// Report Type - EFT report.
        /// </summary>
        gartadex_PY_EFTReport = 828,
        /// <summary>
        /// Report Type - For Payroll Journal
        /// </summary>
        gartadex_PY_PayrollJournal = 829,
        /// <summary>
        /// Report Type - For Payroll Register
        /// </summary>
        gartadex_PY_PayrollRegister = 830,
        /// <summary>
        /// Report Type - Event tickler report.
        /// </summary>
        gartadex_PY_EventTicklerReport = 831,
        /// <summary>
        /// Report Type - For Time sheet report
        /// </summary>
        gartadex_PY_TimeSheets = 832,
        /// <summary>
        /// Report Type - For Time Sheet Batch Report
        /// </summary>
        gartadex_PY_TimeSheetBatchReport = 833,
        /// <summary>
        /// Report Type - For Siiworkers Compensation Report
        /// </summary>
        gartadex_PY_SIIWorkersCompensationReport = 834,
        /// <summary>
        /// Report Type - Custom reports for PY
        /// </summary>
        gartadex_PY_CustomReport = 835,
        /// <summary>
        /// Report Type - Pay type profile. Members from here to 857 keep consecutive values; a new
        /// PY report must take an unused value and must not shift these.
        /// </summary>
        gartadex_PY_PayTypeProfile = 836,
        /// <summary>
        /// Report Type - Expense report.
        /// </summary>
        gartadex_PY_ExpenseReport = 837,
        /// <summary>
        /// Report Type - Position report.
        /// </summary>
        gartadex_PY_PositionReport = 838,
        /// <summary>
        /// Report Type - Benefit profile.
        /// </summary>
        gartadex_PY_BenefitProfile = 839,
        /// <summary>
        /// Report Type - Deduction profile.
        /// </summary>
        gartadex_PY_DeductionProfile = 840,
        /// <summary>
        /// Report Type - Employee attendance summary.
        /// </summary>
        gartadex_PY_EmpAttendanceSummary = 841,
        /// <summary>
        /// Report Type - Track checklist.
        /// </summary>
        gartadex_PY_TrackChecklist = 842,
        /// <summary>
        /// Report Type - Employee listing.
        /// </summary>
        gartadex_PY_EmployeeListing = 843,
        /// <summary>
        /// Report Type - Position profile.
        /// </summary>
        gartadex_PY_PositionProfile = 844,
        /// <summary>
        /// Report Type - Calculation exception.
        /// </summary>
        gartadex_PY_CalcException = 845,
        /// <summary>
        /// Report Type - Group assignment.
        /// </summary>
        gartadex_PY_GroupAssignment = 846,
        /// <summary>
        /// Report Type - AP invoices.
        /// </summary>
        gartadex_PY_APInvoices = 847,
        /// <summary>
        /// Report Type - Accrue attendance expense.
        /// </summary>
        gartadex_PY_AccrueAttendanceExpense = 848,
        /// <summary>
        /// Report Type - Checks.
        /// </summary>
        gartadex_PY_Checks = 849,
        /// <summary>
        /// Report Type - For Pivot Table
        /// </summary>
        gartadex_PY_PivotTable = 850,
        /// <summary>
        /// Report Type - Pre checks.
        /// </summary>
        gartadex_PY_PreChecks = 851,
        /// <summary>
        /// Report Type - Time sheet import.
        /// </summary>
        gartadex_PY_TimeSheetImport = 852,
        /// <summary>
        /// Report Type - Bank profile report.
        /// </summary>
        gartadex_PY_BankProfileReport = 853,
        /// <summary>
        /// Report Type - Bank reconciliation report.
        /// </summary>
        gartadex_PY_BankReconciliationReport = 854,
        /// <summary>
        /// Report Type - Bank register report.
        /// </summary>
        gartadex_PY_BankRegisterReport = 855,
        /// <summary>
        /// Report Type - Comp/ded register.
        /// </summary>
        gartadex_PY_CompDedRegister = 856,
        /// <summary>
        /// Report Type - Employee directory report.
        /// </summary>
        gartadex_PY_EmployeeDirectoryReport = 857,
        /// <summary>
        /// Report Type - ATX report for State taxes (Q-Links)
        /// </summary>
        gartadex_PY_Atx_StateTax = 891,
        /// <summary>
        /// Report Type - ATX report for Federal taxes (Q-Links)
        /// </summary>
        gartadex_PY_Atx_FederalTax = 892,
        /// <summary>
        /// Report Type - Tax Report History (Q-Links)
        /// </summary>
        gartadex_PY_TaxRepHistory = 893,
        /// <summary>
        /// Report Type - For Labels (LDLF)
        /// </summary>
        gartadex_PY_Labels = 894,
        /// <summary>
        /// Report Type - For Label Truncation Report (LDLF)
        /// </summary>
        gartadex_PY_LabelTruncationReport = 895,
        /// <summary>
        /// Report Type - For PrintEnvelopes (LDLF)
        /// </summary>
        gartadex_PY_Envelopes = 896,
        /// <summary>
        /// Report Type - PY Reconciliation Report: Account Distribution Reconciliation
        /// </summary>
        gartadex_PY_AccountDistributionReconciliation = 897,
        /// <summary>
        /// Report Type - PY Reconciliation Report: Payroll Journal Reconciliation
        /// </summary>
        gartadex_PY_PayrollJournalReconciliation = 898,
        /// <summary>
        /// Reports Definitions Control report
        /// GENTAB Report Name - Export MS Word Report
        /// </summary>
        gartadex_ExportControlReport = 1837,
        /// <summary>
        /// Report Type - Pivot Table
        /// </summary>
        gartadex_Common_PivotTable = 999,
        /// <summary>
        /// Report Type - Rooms list. The EA codes start at 1000, directly after the common pivot
        /// table at 999. The export control report above is listed out of order at 1837, so the
        /// order of members is not the order of their values.
        /// </summary>
        gartadex_EA_RoomsList = 1000,
        /// <summary>
        /// Report Type - For Invalid Combination Report
        /// </summary>
        gartadex_EA_GlobalCourseRulesException = 1001,
        /// <summary>
        /// Report Type - Controls for Adding/Deleting Attendance
        /// </summary>
        gartadex_EA_GlobalAddDelAttendanceControl = 1002,
        /// <summary>
        /// Report Type - Controls for creating classes
        /// </summary>
        gartadex_EA_CreateClassesControl = 1003,
        /// <summary>
        /// Report Type - Student status report.
        /// </summary>
        gartadex_EA_StudentStatusReport = 1004,
        /// <summary>
        /// Report Type - Applicant status report.
        /// </summary>
        gartadex_EA_ApplicantStatusReport = 1005,
        /// <summary>
        /// Report Type - Infraction detail report.
        /// </summary>
        gartadex_EA_InfractionDetailReport = 1006,
        /// <summary>
        /// Report Type - Consequence detail report.
        /// </summary>
        gartadex_EA_ConsequenceDetailReport = 1007,
        /// <summary>
        /// Report Type - Infraction summary report.
        /// </summary>
        gartadex_EA_InfractionSummaryReport = 1008,
        /// <summary>
        /// Report Type - Consequence summary report.
        /// </summary>
        gartadex_EA_ConsequenceSummaryReport = 1009,
        /// <summary>
        /// Report Type - Controls for course requests
        /// </summary>
        gartadex_EA_CourseRequestReport = 1010,
        /// <summary>
        /// Report Type - Controls for actions
        /// </summary>
        gartadex_EA_ActionByRecordReport = 1011,
        /// <summary>
        /// Report Type - Controls for actions
        /// </summary>
        gartadex_EA_ActionByAssignmentReport = 1012,
        /// <summary>
        /// Report Type - Grade report.
        /// </summary>
        gartadex_EA_GradeReport = 1013,
        /// <summary>
        /// Report Type - For class statistics
        /// </summary>
        gartadex_EA_GradeAnalysisReport = 1014,
        /// <summary>
        /// Report Type - Academic achievement report.
        /// </summary>
        gartadex_EA_AcademicAchievementReport = 1015,
        /// <summary>
        /// Report Type - For Student Withdrawal
        /// </summary>
        gartadex_EA_CourseWithdrawalReport = 1016,
        /// <summary>
        /// Report Type - Controls for global add global requests
        /// </summary>
        gartadex_EA_GlobalRequestsReport = 1017,
        /// <summary>
        /// Report Type - Controls for global add and delete students
        /// </summary>
        gartadex_EA_GlobalAddRecordsReport = 1018,
        /// <summary>
        /// Report Type - To Show copying course information
        /// </summary>
        gartadex_EA_CopyCourseInformation = 1019,
        /// <summary>
        /// Report Type - To Show FacultyStaff/Advisor Assignments global change report
        /// </summary>
        gartadex_EA_FacultyStaffAdvisorAssignments = 1020,
        /// <summary>
        /// Report Type - For Track Status Report
        /// </summary>
        gartadex_EA_TrackStatusReport = 1021,
        /// <summary>
        /// Report Type - To show the checklist items
        /// </summary>
        gartadex_EA_ChecklistReport = 1022,
        /// <summary>
        /// Report Type - Student test score report.
        /// </summary>
        gartadex_EA_StudentTestScoreReport = 1023,
        /// <summary>
        /// Report Type - Custom reports for EA
        /// </summary>
        gartadex_EA_CustomReport = 1024,
        /// <summary>
        /// Report Type - Controls for Applicant FinAids
        /// </summary>
        gartadex_EA_ApplicantFinancialAidDetailReport = 1025,
        /// <summary>
        /// Report Type - Controls for Student FinAids
        /// </summary>
        gartadex_EA_StudentFinancialAidDetailReport = 1026,
        /// <summary>
        /// Report Type - Controls for FinAids Summary
        /// </summary>
        gartadex_EA_FinancialAidSummaryReport = 1027,
        /// <summary>
        /// Report Type - For Applicant Medical Report
        /// </summary>
        gartadex_EA_ApplicantMedicalReport = 1028,
        /// <summary>
        /// Report Type - For Student Medical Report
        /// </summary>
        gartadex_EA_StudentMedicalReport = 1029,
        /// <summary>
        /// Report Type - For Applicant Test Score Report
        /// </summary>
        gartadex_EA_ApplicantTestScoreReport = 1031,
        /// <summary>
        /// Report Type - For Applicant Activites
        /// </summary>
        gartadex_EA_ApplicantActivitiesReport = 1032,
        /// <summary>
        /// Report Type - For Student Activites
        /// </summary>
        gartadex_EA_StudentActivitiesReport = 1033,
        /// <summary>
        /// Report Type - For Applicant Feeder School
        /// </summary>
        gartadex_EA_ApplicantFeederSchoolReport = 1034,
        /// <summary>
        /// Report Type - For Feeder Student
        /// </summary>
        gartadex_EA_StudentFeederSchoolReport = 1035,
        /// <summary>
        /// Report Type - For Course report
        /// </summary>
        gartadex_EA_CourseReport = 1036,
        /// <summary>
        /// Report Type - For Class Report
        /// </summary>
        gartadex_EA_ClassReport = 1037,
        /// <summary>
        /// Report Type - For Attendance Details Control Report
        /// </summary>
        gartadex_EA_AttendanceDetailReport = 1038,
        /// <summary>
        /// Report Type - For Class Attendance Summary Control Report
        /// </summary>
        gartadex_EA_ClassAttendanceSummaryReport = 1039,
        /// <summary>
        /// Report Type - For Daily Attendance History Control Report
        /// </summary>
        gartadex_EA_DailyAttendanceReport = 1040,
        /// <summary>
        /// Report Type - For Student Attendance Report Control Report
        /// </summary>
        gartadex_EA_StudentAttendanceReport = 1041,
        /// <summary>
        /// Report Type - For Attendance Taken Report Control Report
        /// </summary>
        gartadex_EA_AttendanceTakenReport = 1042,
        /// <summary>
        /// Report Type - For Daily Attendance Worksheet Control Report
        /// </summary>
        gartadex_EA_DailyAttendanceWorksheet = 1043,
        /// <summary>
        /// Report Type - For Weekly Attendance Worksheet Control Report
        /// </summary>
        gartadex_EA_WeeklyAttendanceWorksheet = 1044,
        /// <summary>
        /// Report Type - For Student with Perfect Attendance Control Report
        /// </summary>
        gartadex_EA_PerfectAttendanceList = 1045,
        /// <summary>
        /// Report Type - For Grade Entry Sheet Control Report
        /// </summary>
        gartadex_EA_GradeEntrySheet = 1046,
        /// <summary>
        /// Report Type - For Student Status Summary
        /// </summary>
        gartadex_EA_StatusHistorySummary = 1047,
        /// <summary>
        /// Report Type - For Applicant Summary Report
        /// </summary>
        gartadex_EA_ApplicantSummary = 1048,
        /// <summary>
        /// Report Type - For Homeroom Roster Report
        /// </summary>
        gartadex_EA_HomeroomRosterReport = 1049,
        /// <summary>
        /// Report Type - For Copy Scheduling Year Report
        /// </summary>
        gartadex_EA_CopySchedulingYearReport = 1050,
        /// <summary>
        /// Report Type - For Potential Student Schedule Control Report
        /// </summary>
        gartadex_EA_PotentialStudentSchedule = 1051,
        /// <summary>
        /// Report Type - Run calculations control report.
        /// </summary>
        gartadex_EA_RunCalculationsControl = 1052,
        /// <summary>
        /// Report Type - For Student Summary Report
        /// </summary>
        gartadex_EA_StudentSummary = 1053,
        /// <summary>
        /// Report Type - For Master Schedule
        /// </summary>
        gartadex_EA_MasterScheduleGrid = 1054,
        /// <summary>
        /// Report Type - For Schedule Report
        /// </summary>
        gartadex_EA_Schedules = 1055,
        /// <summary>
        /// Report Type - For Schedule Lists
        /// </summary>
        gartadex_EA_ScheduleLists = 1056,
        /// <summary>
        /// Report Type - For Course Information
        /// </summary>
        gartadex_EA_CourseInformation = 1057,
        /// <summary>
        /// Report Type - For Free Period
        /// </summary>
        gartadex_EA_FreePeriods = 1058,
        /// <summary>
        /// Report Type - Generate master schedule control report. The members that follow are not
        /// in value order; 1061 and 1062 come after 1065, and the values still stay unique.
        /// </summary>
        gartadex_EA_GenerateMasterScheduleControl = 1059,
        /// <summary>
        /// Report Type - For conflict matrix report
        /// </summary>
        gartadex_EA_ConflictMatrixReport = 1060,
        /// <summary>
        /// Report Type - For From/To schedule
        /// </summary>
        gartadex_EA_StudentRequestReport = 1063,
        /// <summary>
        /// Report Type - For course waiting list
        /// </summary>
        gartadex_EA_CourseWaitingList = 1064,
        /// <summary>
        /// Report Type - For conflicts report
        /// </summary>
        gartadex_EA_ConflictsReport = 1065,
        /// <summary>
        /// Report Type - For Post Faculty Access Control Report
        /// </summary>
        gartadex_EA_PostFacultyAccessforWeb = 1061,
        /// <summary>
        /// Report Type - For Clear Schedules Control Report
        /// </summary>
        gartadex_EA_ClearSchedulesControl = 1062,
        /// <summary>
        /// Report Type - For Generate Student Schedules Control Report
        /// </summary>
        gartadex_EA_GenerateStudentSchedulesControl = 1066,
        /// <summary>
        /// Report Type - For report student directory
        /// </summary>
        gartadex_EA_StudentDirectory = 1067,
        /// <summary>
        /// Report Type - For report Student Family directory
        /// </summary>
        gartadex_EA_StudentFamilyDirectory = 1068,
        /// <summary>
        /// Report Type - For report Faculty/Staff directory
        /// </summary>
        gartadex_EA_FacultyStaffDirectory = 1069,
        /// <summary>
        /// Report Type - For generating Status wizards
        /// </summary>
        gartadex_EA_StatusWizardsControl = 1070,
        /// <summary>
        /// Report Type - For Grade Comment Control Report
        /// </summary>
        gartadex_EA_GradeCommentControl = 1071,
        /// <summary>
        /// Report Type - For actions
        /// </summary>
        gartadex_EA_AOActionByRecordReport = 1072,
        /// <summary>
        /// Report Type - For actions
        /// </summary>
        gartadex_EA_AOActionByAssignmentReport = 1073,
        /// <summary>
        /// Report Type - PreConvert report
        /// </summary>
        gartadex_EA_PreConvertReport = 1074,
        /// <summary>
        /// Report Type - Convert report
        /// </summary>
        gartadex_EA_ConvertReport = 1075,
        /// <summary>
        /// Report Type - Merge tables report
        /// </summary>
        gartadex_EA_MergeControl = 1076,
        /// <summary>
        /// Report Type - For Student Profile
        /// </summary>
        gartadex_EA_StudentProfileReport = 1077,
        /// <summary>
        /// Report Type - For Course Profile
        /// </summary>
        gartadex_EA_CourseProfileReport = 1078,
        /// <summary>
        /// Report Type - For Applicant Profile
        /// </summary>
        gartadex_EA_ApplicantProfileReport = 1079,
        /// <summary>
        /// Report Type - For ResLife
        /// </summary>
        gartadex_EA_ResidenceLifeReport = 1080,
        /// <summary>
        /// Report Type - Controls for Applicant FinAids Summary
        /// </summary>
        gartadex_EA_ApplicantFinancialAidSummaryReport = 1095,
        /// <summary>
        /// Report Type - Controls for Student FinAids Summary
        /// </summary>
        gartadex_EA_studentFinancialAidSummaryReport = 1096,
        /// <summary>
        /// Report Type - Integration activity report.
        /// </summary>
        gartadex_EA_IntegrationActivityReport = 1097,
        /// <summary>
        /// Report Type - Integration link report.
        /// </summary>
        gartadex_EA_IntegrationLinkReport = 1098,
        /// <summary>
        /// Report Type - Matched records report.
        /// </summary>
        gartadex_EA_MatchedRecordsReport = 1099,
        /// <summary>
        /// Report Type - For Integration Adapters Field Mapping Report.
        /// </summary>
        gartadex_EA_FieldMappingReport = 1100,
        /// <summary>
        /// Report Type - For Integration Adapters Class Links Report.
        /// </summary>
        gartadex_EA_ClassLinksReport = 1101,
        /// <summary>
        /// Report Type - For Requirements Audit
        /// </summary>
        gartadex_EA_RequirementsAuditReport = 1102,
        /// <summary>
        /// Report Type - For Drop Add report
        /// </summary>
        gartadex_EA_DropAddReport = 1103,
        /// <summary>
        /// Report Type - For Duplicate Addresses
        /// </summary>
        gartadex_EA_DuplicateAddressesReport = 1104,
        /// <summary>
        /// Report Type - Controls for global change add holds
        /// </summary>
        gartadex_EA_GlobalAddHolds = 1105,
        /// <summary>
        /// Report Type - Controls for copy resLife information
        /// </summary>
        gartadex_EA_CopyResLifeInformation = 1106,
        /// <summary>
        /// Report Type - For PS/PF School Report on AO grid
        /// </summary>
        gartadex_EA_PastFutureSchoolReportAO = 1107,
        /// <summary>
        /// Report Type - For PS/PF School Report on ResLife grid
        /// </summary>
        gartadex_EA_PastFutureSchoolReportRO = 1108,
        /// <summary>
        /// Report Type - Controls for Update FAWeb Status
        /// </summary>
        gartadex_EA_UpdateFAWebStatus = 1109,
        /// <summary>
        /// Report Type - For Labels (LDLF)
        /// </summary>
        gartadex_EA_Labels = 1200,
        /// <summary>
        /// Report Type - For Label Truncation Report (LDLF)
        /// </summary>
        gartadex_EA_LabelTruncationReport = 1201,
        /// <summary>
        /// Report Type - For PrintEnvelopes (LDLF)
        /// </summary>
        gartadex_EA_Envelopes = 1202,
        /// <summary>
        /// Report Type - For PrintCards (LDLF)
        /// </summary>
        gartadex_EA_Cards = 1203,
        /// <summary>
        /// Report Type - For PrintReportCards (LDLF)
        /// </summary>
        gartadex_EA_ReportCards = 1204,
        /// <summary>
        /// Report Type - For LDLF Transcripts
        /// </summary>
        gartadex_EA_Transcripts = 1205,
        /// <summary>
        /// Report Type - For Print AO Action Letters (LDLF)
        /// </summary>
        gartadex_EA_ActionLetters_AO = 1206,
        /// <summary>
        /// Report Type - For Print Attendance Letters (LDLF)
        /// </summary>
        gartadex_EA_AttendanceLetters = 1207,
        /// <summary>
        /// Report Type - For Print Letters for Checklists (LDLF)
        /// </summary>
        gartadex_EA_ChecklistLetters = 1208,
        /// <summary>
        /// Report Type - For LDLF conduct letters
        /// </summary>
        gartadex_EA_ConductLetters = 1209,
        /// <summary>
        /// Report Type - For LDLF standard letters
        /// </summary>
        gartadex_EA_StandardLetters = 1210,
        /// <summary>
        /// Report Type - For Print RO Action Letters (LDLF)
        /// </summary>
        gartadex_EA_ActionLetters_RO = 1211,
        /// <summary>
        /// Report Type - For LDLF Transcript_Xap
        /// </summary>
        gartadex_EA_Transcript_Xap = 1212,
        /// <summary>
        /// Report Type - For Reports (LDLF)
        /// </summary>
        [TypeLibVar((short)64)]
        gartadex_EA_PrintSSN = 1213,
        /// <summary>
        /// Report Type - For Reports (LDLF)
        /// </summary>
        [TypeLibVar((short)64)]
        gartadex_EA_MaskSSN = 1214,
        /// <summary>
        /// Report Type - For Report Cards (LDLF)
        /// </summary>
        [TypeLibVar((short)64)]
        gartadex_EA_PrintReportCardSSN = 1215,
        /// <summary>
        /// Report Type - For Report Cards (LDLF)
        /// </summary>
        [TypeLibVar((short)64)]
        gartadex_EA_MaskReportCardSSN = 1216,
        /// <summary>
        /// Report Type - For Security Only Report Cards (LDLF)
        /// </summary>
        [TypeLibVar((short)64)]
        gartadex_EA_ReportCards_SecurityOnly = 1217,
        /// <summary>
        /// Report Type - For LDLF Transcripts by Degree
        /// </summary>
        gartadex_EA_TranscriptsByDegree = 1218,
    }
}
