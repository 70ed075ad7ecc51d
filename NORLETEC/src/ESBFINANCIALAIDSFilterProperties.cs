/*
 * Numbers the filter properties for financial aid records as int codes 1 to 8, visible to COM: a
 * record ID, included selections, record types, billing item IDs and attributes, a fully-generated
 * exclusion, and a schedule date range.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("5B467F78-C296-49B5-B41E-B53A79E1F2E4")]
    public enum ESBFINANCIALAIDSFilterProperties : int
    {
        SBFINANCIALAIDS_filterprop_RecordID = 1,
        SBFINANCIALAIDS_filterprop_IncludeSelectedEARecordIDs = 2,
        SBFINANCIALAIDS_filterprop_IncludeRecordTypes = 3,
        SBFINANCIALAIDS_filterprop_IncludeBillingItemIDs = 4,
        SBFINANCIALAIDS_filterprop_BillingItemAttributes = 5,
        SBFINANCIALAIDS_filterprop_ExcludeFullyGenerated = 6,
        /// <summary>
        /// The schedule range is set through two separate codes, 7 for the low date and 8 for the
        /// high date.
        /// </summary>
        SBFINANCIALAIDS_filterprop_ScheduleDateLow = 7,
        SBFINANCIALAIDS_filterprop_ScheduleDateHigh = 8
    }
}
