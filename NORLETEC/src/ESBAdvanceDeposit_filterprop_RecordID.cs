/*
 * Numbers nine filter properties for SBADVANCEDEPOSIT from 1 to 9; the enum takes its name from
 * the first one, RecordID. ScheduleDateLow and ScheduleDateHigh at 8 and 9 form a low and high
 * pair for schedule dates.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("3BF77443-248E-4A4C-8F76-1DB0958A7D6D")]
    public enum ESBAdvanceDeposit_filterprop_RecordID
    {
        SBADVANCEDEPOSIT_filterprop_RecordID = 1,
        SBADVANCEDEPOSIT_filterprop_IncludeSelectedEARecordIDs = 2,
        SBADVANCEDEPOSIT_filterprop_IncludeOnlyFullyApplied = 3,
        SBADVANCEDEPOSIT_filterprop_IncludeRecordTypes = 4,
        SBADVANCEDEPOSIT_filterprop_IncludeBillingItemIDs = 5,
        SBADVANCEDEPOSIT_filterprop_BillingItemAttributes = 6,
        SBADVANCEDEPOSIT_filterprop_ExcludeFullyGenerated = 7,
        SBADVANCEDEPOSIT_filterprop_ScheduleDateLow = 8,
        SBADVANCEDEPOSIT_filterprop_ScheduleDateHigh = 9,
    }
}
