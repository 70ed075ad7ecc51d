/*
 * Defines the AP security options as one enumeration with a fixed COM GUID, made of explicit
 * integer codes numbered almost consecutively from 0 to 133. Members that share a prefix are not
 * kept in one numeric range: secOption_APConfig entries appear at 50 to 61, 89 to 96, 102, 110,
 * 116 to 118 and 129 to 130. A group test that compares against a single range would therefore
 * miss members.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// The GuidAttribute gives this enumeration its own identity in an exported COM type library,
    /// separate from the other security enums.
    /// </summary>
    [Guid("2949ED11-BEEC-11D4-A6CF-00C04F37A983")]
    public enum ESecurityAPOptions
    {
        /// <summary>
        /// Zero names secOption_APAll, which is also the value of any uninitialised variable of
        /// this type.
        /// </summary>
        secOption_APAll = 0,
        secOption_APVendorRecords = 1,
        secOption_APVendor = 2,
        secOption_APVendor_Activity = 3,
        secOption_APVendor_Addresses = 4,
        secOption_APVendor_Attributes = 5,
        secOption_APVendor_BankInformation = 6,
        secOption_APVendor_GLDistribution = 7,
        secOption_APVendor_Notes = 8,
        secOption_APVendor_Recurring = 9,
        secOption_APVendor_PurchaseOrders = 10,
        secOption_APVendor_Media = 11,
        secOption_APVendor_Actions = 12,
        secOption_APVendor_HistoryOfChanges = 13,
        secOption_APVendor_1099Amounts = 14,
        secOption_APVendor_1099Distributions = 15,
        /// <summary>
        /// Each record kind starts with a ...Records member, followed directly by its single-record
        /// member and its sub-options, as with 16 and 17 for invoices or 34 and 35 for purchase
        /// orders.
        /// </summary>
        secOption_APInvoiceRecords = 16,
        secOption_APInvoice = 17,
        secOption_APInvoice_PaymentsCredits = 18,
        secOption_APInvoice_Attributes = 19,
        secOption_APInvoice_Notes = 20,
        secOption_APInvoice_InvoiceStatus = 21,
        secOption_APInvoice_SchedulePayments = 22,
        secOption_APRecurInvoiceRecords = 23,
        secOption_APRecurInvoice = 24,
        secOption_APRecurInvoice_InvoiceSchedule = 25,
        secOption_APRecurInvoice_Attributes = 26,
        secOption_APRecurInvoice_Notes = 27,
        secOption_APRecurInvoice_Generate = 28,
        secOption_APCreditMemoRecords = 29,
        secOption_APCreditMemo = 30,
        secOption_APCreditMemo_Attributes = 31,
        secOption_APCreditMemo_Notes = 32,
        secOption_APCreditMemo_Apply = 33,
        secOption_APPurchaseOrderRecords = 34,
        secOption_APPurchaseOrder = 35,
        secOption_APPurchaseOrder_LineItems = 36,
        secOption_APPurchaseOrder_Attributes = 37,
        secOption_APPurchaseOrder_Notes = 38,
        secOption_APPurchaseOrder_Receipts = 39,
        secOption_APPurchaseOrder_CreateInvoicesAllReceipts = 40,
        secOption_APPurchaseOrder_Close = 41,
        secOption_APPurchaseOrder_Cancel = 42,
        secOption_APReceiptRecords = 43,
        secOption_APReceipt = 44,
        secOption_APReceipt_AddPOLineItem = 45,
        secOption_APReceipt_CreateInvoice = 46,
        secOption_APReceipt_CreateAssets = 47,
        secOption_APProductRecords = 48,
        secOption_APProduct = 49,
        secOption_APConfig = 50,
        secOption_APConfig_AddPOLineItem = 51,
        secOption_APConfig_Terms = 52,
        /// <summary>
        /// Values 53, 55 and 58 are skipped inside this configuration run, and 64 through 72 are
        /// skipped after the mail names, so casting any of those integers gives an unnamed value.
        /// </summary>
        secOption_APConfig_Attributes = 54,
        secOption_APConfig_Internat = 56,
        secOption_APConfig_APGeneral = 57,
        secOption_APConfig_Ageing = 59,
        secOption_APConfig_BusRules = 60,
        secOption_APConfig_Fields = 61,
        secOption_APMailTypes = 62,
        secOption_APMailNames = 63,
        secOption_APNotes = 73,
        secOption_APNotePadType = 74,
        secOption_APQuery = 75,
        secOption_APReportTypes = 76,
        secOption_APReportNames = 77,
        secOption_APAdmin_SystemStats = 78,
        secOption_APAdmin_Import = 79,
        secOption_APAdmin_GlobalAdd = 80,
        secOption_APAdmin_GlobalChange = 81,
        secOption_APAdmin_GlobalDelete = 82,
        secOption_APAdmin_Post = 83,
        secOption_APAdmin_CheckForDupes = 84,
        secOption_APAdmin_PurgeVendorActivity = 85,
        secOption_APAdmin_PurgeVendors = 86,
        secOption_APAdmin_MergeDupeVendors = 87,
        secOption_APDeleteUserTables = 88,
        secOption_APConfig_Tables = 89,
        secOption_APConfig_Distribution = 90,
        secOption_APConfig_LineItems = 91,
        secOption_APConfig_Addresses = 92,
        /// <summary>
        /// Values 93 to 96 are the _VAED counterparts of Terms at 52, Ageing at 59, Internat at 56
        /// and Addresses at 92; the numbering does not follow the order of the bases.
        /// </summary>
        secOption_APConfig_Terms_VAED = 93,
        secOption_APConfig_Ageing_VAED = 94,
        secOption_APConfig_Internat_VAED = 95,
        secOption_APConfig_Addresses_VAED = 96,
        secOption_APInvoice_Adjustments = 97,
        secOption_APInvoice_HideDistribCRCol = 98,
        secOption_APCreditMemo_HideDistribDRCol = 99,
        secOption_APPurchaseOrder_HideDistribCRCol = 100,
        secOption_APRecurInvoice_HideDistribCRCol = 101,
        secOption_APConfig_DefaultAccounts = 102,
        secOption_APVendor_ViewSummary = 103,
        /// <summary>
        /// The MiscEntry members at 104 to 109 each carry a different record prefix, with one value
        /// per record kind.
        /// </summary>
        secOption_APVendor_MiscEntry = 104,
        secOption_APInvoice_MiscEntry = 105,
        secOption_APRecurInvoice_MiscEntry = 106,
        secOption_APCreditMemo_MiscEntry = 107,
        secOption_APReceipt_MiscEntry = 108,
        secOption_APPOLineItem_MiscEntry = 109,
        secOption_APConfig_PostInfo = 110,
        secOption_APDashboard_APQuery = 111,
        secOption_APDashboard_AgedAccountsPayable = 112,
        secOption_APDashboard_InvoicesDueList = 113,
        secOption_APDashboard_PendingPOList = 114,
        secOption_APDashboard_TopVendors = 115,
        secOption_APConfig_ActivityTypes = 116,
        secOption_APConfig_SalesTaxItems = 117,
        secOption_APConfig_SalesTaxItems_VAED = 118,
        /// <summary>
        /// From 119 onward, members mostly come in pairs: a ...Record or ...Records member, then
        /// the item one above it, such as 122 and 123 or 131 and 132. Values 121, 128 and 133 stand
        /// alone.
        /// </summary>
        secOption_APRequisitionRecords = 119,
        secOption_APRequisition = 120,
        secOption_APRequisition_Consolidat = 121,
        secOption_APCategoriesRecord = 122,
        secOption_APCategories = 123,
        secOption_APPurchaseTypesRecord = 124,
        secOption_APPurchaseTypes = 125,
        secOption_APApprovalRulesRecord = 126,
        secOption_APApprovalRules = 127,
        secOption_NonListedProducts = 128,
        secOption_APConfig_ExpenseCategoriesRecord = 129,
        secOption_APConfig_ExpenseCategories = 130,
        secOption_APRecord_InvoiceRequestRecord = 131,
        secOption_APRecord_InvoiceRequest = 132,
        secOption_APInvoice_InvoiceRequest = 133,

    }
}
