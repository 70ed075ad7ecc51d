/*
 * Defines the CR security options as one enumeration with a fixed COM GUID, in blocks:
 * configuration at 1 to 8, administration at 20 to 25, mail, notes, query and reports from 50 to
 * 66, deposits at 70 to 74, payments at 80 to 86 and dashboard at 90 and 91.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("BB56C2AD-8A0F-4DE1-884B-B90B5A77D803")]
    public enum ESecurityCROptions
    {
        /// <summary>
        /// Zero names secOption_CRAll and is the default of any uninitialised ESecurityCROptions
        /// value.
        /// </summary>
        secOption_CRAll = 0,
        secOption_CRConfig = 1,
        secOption_CRConfig_General = 2,
        secOption_CRConfig_Attributes = 3,
        secOption_CRConfig_BusRules = 4,
        secOption_CRConfig_Tables = 5,
        secOption_CRConfig_Fields = 6,
        secOption_CRConfig_Distribution = 7,
        secOption_CRConfig_PostingInfo = 8,
        secOption_CRAdmin_SystemStats = 20,
        secOption_CRAdmin_Import = 21,
        secOption_CRAdmin_GlobalAdd = 22,
        secOption_CRAdmin_GlobalChange = 23,
        secOption_CRAdmin_GlobalDelete = 24,
        secOption_CRAdmin_Post = 25,
        secOption_CRMailTypes = 50,
        secOption_CRMailNames = 51,
        secOption_CRNotes = 55,
        secOption_CRNotePadType = 56,
        secOption_CRQuery = 60,
        secOption_CRDeleteUserTables = 61,
        secOption_CRReportTypes = 65,
        secOption_CRReportNames = 66,
        /// <summary>
        /// The deposit and payment blocks each open with a ...Records member, followed one value
        /// higher by the single-record member, as with 70 and 71 or 80 and 81.
        /// </summary>
        secOption_CRDepositRecords = 70,
        secOption_CRDeposit = 71,
        secOption_CRDeposit_Defaults = 72,
        secOption_CRDeposit_Receipts = 73,
        secOption_CRDeposit_VoidDeposit = 74,
        secOption_CRPaymentRecords = 80,
        secOption_CRPayment = 81,
        secOption_CRPayment_NotesAttributes = 82,
        secOption_CRPayment_Adjustments = 83,
        secOption_CRPayment_VoidPayment = 84,
        secOption_CRPayment_MiscEntries = 85,
        secOption_CRPayment_CreditCardDetails = 86,
        secOption_CRDashboard_CashReceiptsAnalysis = 90,
        secOption_CRDashboard_CRQuery = 91
    };

}
