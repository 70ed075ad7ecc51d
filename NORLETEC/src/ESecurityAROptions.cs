/*
 * Defines the AR security options as one enumeration with a fixed COM GUID, made of explicit
 * integer codes from 0 to 201. Members are grouped in blocks that mostly start on a multiple of
 * ten. Each record kind opens with a ...Records member, and its single-record member follows at
 * the next value: 20 and 21 for charges, 40 and 41 for invoices, 150 and 151 for payments. Gaps
 * are left inside and between blocks, so not every integer in the range names an option.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// The GuidAttribute sets the COM type-library identity of this enumeration.
    /// </summary>
    [Guid("4CC4832A-6E8C-418A-A03D-67502A850F44")]
    public enum ESecurityAROptions
    {
        /// <summary>
        /// Zero is both secOption_ARAll and the default of any uninitialised ESecurityAROptions
        /// value.
        /// </summary>
        secOption_ARAll = 0,
        secOption_ARClientRecords = 1,
        secOption_ARClient = 2,
        /// <summary>
        /// Value 3 is skipped, as are 22, 32, 34, 86 and 178 inside later blocks; casting any of
        /// them yields an unnamed value.
        /// </summary>
        secOption_ARClient_Activity = 4,
        secOption_ARClient_Addresses = 5,
        secOption_ARClient_Payers = 6,
        secOption_ARClient_Statements = 7,
        secOption_ARClient_RelationShips = 8,
        secOption_ARClient_Attributes = 9,
        secOption_ARClient_Notes = 10,
        secOption_ARClient_Actions = 11,
        secOption_ARClient_Media = 12,
        secOption_ARClient_HistoryOfChanges = 13,
        secOption_ARClient_Recurring = 14,
        secOption_ARClient_EFTBanks = 15,
        secOption_ARClient_AutoPayments = 16,
        /// <summary>
        /// Three members end in CreateAutomaticPayments, at 17, 98 and 158; they are distinct
        /// values, so a comparison against one never matches the others.
        /// </summary>
        secOption_ARClient_CreateAutomaticPayments = 17,
        secOption_ARChargeRecords = 20,
        secOption_ARCharge = 21,
        secOption_ARCharge_Adjustments = 23,
        secOption_ARCharge_CalcFinanceLateCharge = 24,
        secOption_ARCharge_NotesAttributes = 25,
        secOption_ARCharge_ReverseAsCredit = 26,
        secOption_ARCharge_HiddenOnStatements = 27,
        secOption_ARCharge_ShowDRColumn = 28,
        secOption_ARCharge_AddEditMiscEntries = 29,
        secOption_ARLineItemRecords = 30,
        secOption_ARLineItem = 31,
        secOption_ARLineItem_Adjustments = 33,
        secOption_ARLineItem_Notes = 35,
        secOption_ARLineItem_MiscEntry = 36,
        secOption_ARInvoiceRecords = 40,
        secOption_ARInvoice = 41,
        secOption_ARInvoice_PaymentsCredits = 43,
        secOption_ARInvoice_NotesAttributes = 44,
        secOption_ARInvoice_ReverseEntireInvoice = 45,
        /// <summary>
        /// The mail, notes, query and report options use 50, 51, 55, 56, 60, 65 and 66, the same
        /// numbers as in the AO, CR and FA option enums, so a bare integer does not tell which
        /// enumeration it belongs to.
        /// </summary>
        secOption_ARMailTypes = 50,
        secOption_ARMailNames = 51,
        secOption_ARNotes = 55,
        secOption_ARNotePadType = 56,
        secOption_ARQuery = 60,
        secOption_ARDeleteUserTables = 61,
        secOption_ARReportTypes = 65,
        secOption_ARReportNames = 66,
        secOption_ARConfig = 70,
        secOption_ARConfig_General = 71,
        secOption_ARConfig_Terms = 72,
        secOption_ARConfig_Attributes = 73,
        secOption_ARConfig_AgingInformation = 74,
        secOption_ARConfig_BusRules = 75,
        secOption_ARConfig_Tables = 76,
        secOption_ARConfig_Fields = 77,
        secOption_ARConfig_Distribution = 78,
        secOption_ARConfig_BillingItems = 79,
        /// <summary>
        /// BillingItems_VAED at 80 sits right after BillingItems at 79, but Terms_VAED at 83 is far
        /// from Terms at 72, so _VAED members cannot be found by a fixed offset.
        /// </summary>
        secOption_ARConfig_BillingItems_VAED = 80,
        secOption_ARConfig_PostingInfo = 81,
        secOption_ARConfig_DefaultAccounts = 82,
        secOption_ARConfig_Terms_VAED = 83,
        secOption_ARConfig_Salutations = 84,
        secOption_ARConfig_Aging_VAED = 85,
        secOption_ARConfig_StatementInfo = 87,
        secOption_ARAdmin_SystemStats = 90,
        secOption_ARAdmin_Import = 91,
        secOption_ARAdmin_GlobalAdd = 92,
        secOption_ARAdmin_GlobalChange = 93,
        secOption_ARAdmin_GlobalDelete = 94,
        secOption_ARAdmin_Post = 95,
        secOption_ARAdmin_CheckForDupes = 96,
        secOption_ARAdmin_MergeDupeClients = 97,
        secOption_ARAdmin_CreateAutomaticPayments = 98,
        secOption_ARRecurringInvoiceRecords = 110,
        secOption_ARRecurringInvoice = 111,
        secOption_ARRecurringInvoice_InvoiceSchedule = 112,
        secOption_ARRecurringInvoice_NotesAttributes = 113,
        secOption_ARRecurringInvoice_GenerateInvoices = 114,
        secOption_ARRecurringInvoice_MiscEntry = 115,
        secOption_ARCreditRecords = 120,
        secOption_ARCredit = 121,
        secOption_ARCredit_Adjustments = 122,
        secOption_ARCredit_NotesAttributes = 123,
        secOption_ARCredit_HiddenOnStatements = 124,
        secOption_ARCredit_ShowCRColumn = 125,
        secOption_ARCredit_AddEditMiscEntries = 126,
        secOption_ARRefundRecords = 130,
        secOption_ARRefund = 131,
        secOption_ARRefund_Adjustments = 132,
        secOption_ARRefund_NotesAttributes = 133,
        secOption_ARRefund_CreateRefundCheck = 134,
        secOption_ARRefund_ViewRefundCheck = 135,
        secOption_ARRefund_ApplyRefunds = 136,
        secOption_ARRefund_AddEditMiscEntries = 137,
        secOption_ARDepositRecords = 140,
        secOption_ARDeposit = 141,
        secOption_ARDeposit_Defaults = 142,
        secOption_ARDeposit_Receipts = 143,
        secOption_ARDeposit_VoidDeposit = 144,
        secOption_ARPaymentRecords = 150,
        secOption_ARPayment = 151,
        secOption_ARPayment_Details = 152,
        secOption_ARPayment_NotesAttributes = 153,
        secOption_ARPayment_Adjustments = 154,
        secOption_ARPayment_VoidPayment = 155,
        secOption_ARPayment_Redistribute = 156,
        secOption_ARPayment_MiscEntries = 157,
        secOption_ARPayment_CreateAutomaticPayments = 158,
        secOption_ARPayment_CreditCardDetails = 159,
        secOption_ARMiscComponentsRecords = 160,
        secOption_ARMiscComponents = 161,
        secOption_ARMiscComponents_NotesAttributes = 162,
        secOption_ARMiscComponents_Adjustments = 163,
        secOption_ARMiscComponents_MiscEntries = 164,
        secOption_ARReturnRecords = 170,
        secOption_ARReturn = 171,
        secOption_ARReturn_NotesAttributes = 172,
        /// <summary>
        /// Return line items open at 175, halfway into the decade, rather than at a multiple of ten
        /// like the other record blocks.
        /// </summary>
        secOption_ARReturnLineItemRecords = 175,
        secOption_ARReturnLineItem = 176,
        secOption_ARReturnLineItem_Adjustments = 177,
        secOption_ARReturnLineItem_Notes = 179,
        secOption_ARReturnLineItem_MiscEntry = 180,
        secOption_ARApplication = 190,
        secOption_ARApplication_Edit = 191,
        /// <summary>
        /// The dashboard options run from 195 to 201, which makes 201 the highest value in the
        /// enum.
        /// </summary>
        secOption_ARDashboard_TopClients = 195,
        secOption_ARDashboard_AgedAccountsReceivable = 196,
        secOption_ARDashboard_CashReceiptsAnalysis = 197,
        secOption_ARDashboard_RevenueAnalysis = 198,
        secOption_ARDashboard_ServiceSalesAnalysis = 199,
        secOption_ARDashboard_ServiceSalesTrend = 200,
        secOption_ARDashboard_ARQuery = 201,
    }
}
