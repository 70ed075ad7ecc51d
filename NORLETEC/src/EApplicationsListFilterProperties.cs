/*
 * Numbers the filter properties for an applications list, 1 to 24 with no gaps, in a COM-exported
 * enum. Each value names one property, so they are keys rather than combinable bits.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("1A2D1CA0-863A-4CF3-AB47-5941A72A4FFC")]
    public enum EApplicationsListFilterProperties
    {
        /// <summary>
        /// Property keys start at 1, so 0 is not a property.
        /// </summary>
        APPLICATIONSLIST_FilterProp_IncludeUnapplied = 1,
        APPLICATIONSLIST_FilterProp_IncludeOnlyThisPayerID = 2,
        APPLICATIONSLIST_FilterProp_ChargeID = 3,
        APPLICATIONSLIST_FilterProp_PaymentID = 4,
        APPLICATIONSLIST_FilterProp_CreditID = 5,
        APPLICATIONSLIST_FilterProp_IncludeOnlyValidPayersForThisOwnerID = 6,
        APPLICATIONSLIST_FilterProp_ExcludeFullyApplied = 7,
        APPLICATIONSLIST_FilterProp_UseAutoApplyEval = 8,
        /// <summary>
        /// The IncludeSelected members at 9 to 11 and the OnlyIncludeSelected members at 22 to 24
        /// cover credits, payments and charges in the same order. Adding 13 therefore maps one to
        /// its counterpart; for example, 10 maps to 23.
        /// </summary>
        APPLICATIONSLIST_FilterProp_IncludeSelectedCredits = 9,
        APPLICATIONSLIST_FilterProp_IncludeSelectedPayments = 10,
        APPLICATIONSLIST_FilterProp_IncludeSelectedCharges = 11,
        APPLICATIONSLIST_FilterProp_IncludeTransactionsForTheseOwners = 12,
        APPLICATIONSLIST_FilterProp_InvoiceID = 13,
        APPLICATIONSLIST_FilterProp_IncludeAllValidPayersForThisTransaction = 14,
        APPLICATIONSLIST_FilterProp_ExcludeRefunds = 15,
        APPLICATIONSLIST_FilterProp_IncludeDeletedApplications = 16,
        APPLICATIONSLIST_FilterProp_StatementReferenceNumber = 17,
        APPLICATIONSLIST_FilterProp_IncludeSelectedInvoices = 18,
        APPLICATIONSLIST_FilterProp_AdvanceDepositID = 19,
        APPLICATIONSLIST_FilterProp_DistributedIDs = 20,
        APPLICATIONSLIST_FilterProp_ExcludeInactive = 21,
        APPLICATIONSLIST_FilterProp_OnlyIncludeSelectedCredits = 22,
        APPLICATIONSLIST_FilterProp_OnlyIncludeSelectedPayments = 23,
        APPLICATIONSLIST_FilterProp_OnlyIncludeSelectedCharges = 24
    }
}
