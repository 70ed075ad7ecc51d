/*
 * Numbers the 15 fields of a QUEUESSCHEDULE row from 1 to 15. QUEUES7ID is 2 here but 1 in
 * EQUEUESFields, so values with matching names are not interchangeable between the two enums.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("39BB3D68-E7CD-40F5-A44E-C472E02577CB")]
    public enum EQUEUESSCHEDULEFields
    {
        QUEUESSCHEDULE_fld_QUEUESSCHEDULE7ID = 1,
        QUEUESSCHEDULE_fld_QUEUES7ID = 2,
        QUEUESSCHEDULE_fld_STARTTIME = 3,
        QUEUESSCHEDULE_fld_ENDTIME = 4,
        QUEUESSCHEDULE_fld_STATUS = 5,
        QUEUESSCHEDULE_fld_ACTUALSTARTTIME = 6,
        QUEUESSCHEDULE_fld_STARTITEM = 7,
        QUEUESSCHEDULE_fld_DURATION = 8,
        QUEUESSCHEDULE_fld_WORKSTATION = 9,
        QUEUESSCHEDULE_fld_DURATIONFORMAT = 10,
        QUEUESSCHEDULE_fld_SCHEDULEDBYID = 11,
        QUEUESSCHEDULE_fld_SCHEDULEDBYNAME = 12,
        QUEUESSCHEDULE_fld_RUNASID = 13,
        QUEUESSCHEDULE_fld_RUNASNAME = 14,
        QUEUESSCHEDULE_fld_RUNONMACHINE = 15,
    }
}
