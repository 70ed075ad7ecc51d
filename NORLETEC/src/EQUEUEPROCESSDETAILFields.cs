/*
 * Numbers the twelve fields of a QUEUEPROCESSDETAIL row from 1 to 12. After the row's own ID come
 * two ID fields named after QUEUESSCHEDULE and QUEUEITEMS, then the timing and status fields, then
 * the descriptive ones.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("17608CD6-C24E-4D49-88E8-D3A5F3B3DF8D")]
    public enum EQUEUEPROCESSDETAILFields
    {
        QUEUEPROCESSDETAIL_fld_QUEUEPROCESSDETAILS7ID = 1,
        QUEUEPROCESSDETAIL_fld_QUEUESSCHEDULE7ID = 2,
        QUEUEPROCESSDETAIL_fld_QUEUEITEMS7ID = 3,
        QUEUEPROCESSDETAIL_fld_STARTTIME = 4,
        QUEUEPROCESSDETAIL_fld_ENDTIME = 5,
        QUEUEPROCESSDETAIL_fld_STATUS = 6,
        QUEUEPROCESSDETAIL_fld_DURATIONFORMAT = 7,
        QUEUEPROCESSDETAIL_fld_SYSTEM = 8,
        QUEUEPROCESSDETAIL_fld_MODULE = 9,
        QUEUEPROCESSDETAIL_fld_CATEGORY = 10,
        QUEUEPROCESSDETAIL_fld_DESCRIPTION = 11,
        QUEUEPROCESSDETAIL_fld_REASON = 12,
    }
}
