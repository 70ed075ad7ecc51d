/*
 * Numbers the one child kind of a queue schedule, its detail, as 1.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("6A9B7E8F-F36D-484D-A58D-05FAB25D88E0")]
    public enum EQueuesScheduleChildren
    {
        QueuesSchedule_Child_Detail = 1,
    }
}
