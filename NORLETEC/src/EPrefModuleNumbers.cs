/*
 * Assigns the module numbers that identify preference areas, starting at 0 for prefMiscellaneous
 * and running up to 157. Members are grouped by name prefix (GL, AP, FA, AR, EA, PY, SB, CR), but
 * later entries are appended at the end rather than placed with their group. Numbers within a
 * prefix are therefore not all contiguous, and code that selects one group by a numeric range will
 * miss the appended members.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// This GUID sets the enum's COM type-library identity and should stay fixed while clients
    /// depend on it.
    /// </summary>
    [Guid("BAFF3B11-1533-11D4-A6C1-00C04F0228C4")]
    public enum EPrefModuleNumbers
    {

        /// <summary>
        /// Unlike most enums here, 0 is named, so default(EPrefModuleNumbers) equals
        /// prefMiscellaneous rather than an unnamed value.
        /// </summary>
        prefMiscellaneous = 0,

        prefAdministration = 1,

        prefCalendar = 2,

        prefExport = 3,

        prefMail = 4,

        prefPrinting = 5,

        prefQuery = 6,

        prefReports = 7,

        prefActions = 8,

        /// <summary>
        /// Number 10 is unused because prefQueue is 9 and prefGLGeneral is 11, so Enum.IsDefined
        /// returns false for 10.
        /// </summary>
        prefQueue = 9,

        /// <summary>
        /// GL members run 11 to 22 here, but prefGLAllocationManagement (136), prefGLGrant (142)
        /// and others appear later, so 11 to 22 does not cover every GL member.
        /// </summary>
        prefGLGeneral = 11,

        prefGLAccount = 12,

        prefGLAccountActivity = 13,

        prefGLProject = 14,

        prefGLProjectActivity = 15,

        prefGLTransaction = 16,

        prefGLVisualChartOrganizer = 17,

        prefGLJournalEntry = 18,

        prefGLJournalEntryProcesses = 19,

        prefGLJournalEntryPostReports = 20,

        prefGLJournalEntryBatchReports = 21,

        prefGLBudgetManagement = 22,

        /// <summary>
        /// AP members run 23 to 42 with no gaps and do not appear again later.
        /// </summary>
        prefAPVendor = 23,

        prefAPVendorActivity = 24,

        prefAPVendorSummary = 25,

        prefAPInvoice = 26,

        prefAPInvoiceActivity = 27,

        prefAPRecInvoice = 28,

        prefAPCreditMemo = 29,

        prefAPCreditMemoActivity = 30,

        prefAPPurchaseOrder = 31,

        prefAPPurchaseOrderActivity = 32,

        prefAPPayment = 33,

        prefAPPaymentCreate = 34,

        prefAPBank = 35,

        prefAPLineItem = 36,

        prefAPRecLineItem = 37,

        prefAPVendorBanks = 38,

        prefAPVendorAddress = 39,

        prefAPDistribution = 40,

        prefAPRecInvActivity = 41,

        prefAPTransactions = 42,

        /// <summary>
        /// FA members occupy 43 to 48 only.
        /// </summary>
        prefFATitleBar = 43,

        prefFAAssetActivity = 44,

        prefFAListPrefs = 45,

        prefFATransaction = 46,

        prefFATransactionActivity = 47,

        prefFAAsset = 48,

        /// <summary>
        /// AR members run 49 to 73, and prefARAutoPayments at 138 lies outside that run.
        /// </summary>
        prefARBillingItem = 49,

        prefARClient = 50,

        prefARCharge = 51,

        prefARCredit = 52,

        prefARInvoiceLineItem = 53,

        prefARReturnLineItem = 54,

        prefARRefund = 55,

        prefARGeneral = 56,

        prefARInvoice = 57,

        prefARReturn = 58,

        prefARDeposit = 59,

        prefARPayment = 60,

        prefARRecInv = 61,

        prefARRecInvActivity = 62,

        prefARClientAct = 63,

        prefARClientSum = 64,

        prefARAddress = 65,

        prefARChargeAct = 66,

        prefARCreditAct = 67,

        prefARInvoiceAct = 68,

        prefARReturnAct = 69,

        prefARRefundAct = 70,

        /// <summary>
        /// This member alone begins with a capital P, so a case-sensitive name lookup must match it
        /// exactly.
        /// </summary>
        PrefARPaymentAct = 71,

        prefARChargeLIApps = 72,

        prefARPaymentCreditApps = 73,

        /// <summary>
        /// prefRequisitions at 74 has no group prefix and sits between the AR and EA runs.
        /// </summary>
        prefRequisitions = 74,

        /// <summary>
        /// EA members run 75 to 93 and again 153 to 155.
        /// </summary>
        prefEAEvents = 75,

        prefEAFacultyStaff = 76,

        prefEAApplicant = 77,

        prefEAStudent = 78,

        prefEARoom = 79,

        prefEAAcademicYears = 80,

        prefEACourse = 81,

        prefEACourseLimits = 82,

        prefEAOrganization = 83,

        prefEAAttendance = 84,

        prefEAIndividual = 85,

        prefEACourseRequests = 86,

        prefEAScheduling = 87,

        prefEAStudentSchedule = 88,

        prefEAMasterSchedule = 89,

        prefEAGrades = 90,

        prefEAAddress = 91,

        prefEAActions = 92,

        prefEACourseGrades = 93,

        /// <summary>
        /// PY members run 94 to 108 without gaps, and none appear later in the list.
        /// </summary>
        prefPYEmployee = 94,

        prefPYListPrefs = 95,

        prefPYEmpCompDed = 96,

        prefPYEmpActivity = 97,

        prefPYAttSum = 98,

        prefPYTimeEntry = 99,

        prefPYAttEntry = 100,

        prefPYCreatePayment = 101,

        prefPYBank = 102,

        prefPYBankReg = 103,

        prefPYRecManCheck = 104,

        prefPYEmpSummary = 105,

        prefPYTimeAndAtt = 106,

        prefPYPayment = 107,

        prefPYGeneral = 108,

        /// <summary>
        /// SB members run 109 to 135, with more SB members at 137, 145 to 149, 151 and 152.
        /// </summary>
        prefSBBillingItem = 109,

        prefSBClient = 110,

        prefSBCharge = 111,

        prefSBCredit = 112,

        prefSBRefund = 113,

        prefSBGeneral = 114,

        prefSBReturn = 115,

        prefSBDeposit = 116,

        prefSBPayment = 117,

        prefSBActivity = 118,

        prefSBActivitySummary = 119,

        prefSBAddress = 120,

        prefSBStudent = 121,

        prefSBIndividual = 122,

        prefSBOrganization = 123,

        prefSBChargeAct = 124,

        prefSBCreditAct = 125,

        prefSBRefundAct = 126,

        prefSBPaymentAct = 127,

        prefSBFinancialAid = 128,

        prefSBAdvanceDeposit = 129,

        prefSBAutoPayments = 130,

        prefSBBillingItemsSched = 131,

        prefSBAdvDepositsSched = 132,

        prefSBFinAidSched = 133,

        prefSBChargeApps = 134,

        prefSBPaymentCreditApps = 135,

        /// <summary>
        /// From 136 on, members of several groups are interleaved, and each new entry takes the
        /// next free number.
        /// </summary>
        prefGLAllocationManagement = 136,

        prefSBBillingSchedule = 137,

        prefARAutoPayments = 138,

        /// <summary>
        /// The two CR members, 139 and 140, appear only in this interleaved tail.
        /// </summary>
        prefCRDeposit = 139,

        prefCRPayment = 140,

        /// <summary>
        /// prefFast at 141 has no group prefix.
        /// </summary>
        prefFast = 141,

        prefGLGrant = 142,

        prefGLGrantActivity = 143,

        prefGLProjBudget = 144,

        prefSBInvoice = 145,

        prefSBInvoiceLineItem = 146,

        prefSBReturnLineItem = 147,

        prefSBInvoiceActivity = 148,

        prefSBReturnActivity = 149,

        /// <summary>
        /// This member has a GL prefix but sits among SB members at 150.
        /// </summary>
        prefGLGenARTransactions = 150,

        prefSBInvoiceLIAct = 151,

        prefSBReturnLIAct = 152,

        prefEAStudentReq = 153,

        prefEAResidenceLife = 154,

        prefEAResidenceHall = 155,

        prefGLAccountBudget = 156,

        /// <summary>
        /// 157 is the highest number, so a new module would take 158 and every existing number
        /// would stay stable.
        /// </summary>
        prefGLGrantBudget = 157,
    }
}
