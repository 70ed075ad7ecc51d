using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QParams for the Queue Profile report.
    /// </summary>
    [Guid("190D1202-6DC1-421E-8CEC-DC7E812D2E76")]
    public enum Ebbrep_QueueControl_SpecificParams
    {
        /// <summary>
        /// Numbered from 1 to 3.
        /// </summary>
        gartadex_QueueControl_QueueID = 1,
        gartadex_QueueControl_QueuesScheduleID = 2,
        gartadex_QueueControl_QueueFailReason = 3,
    }
}
