using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QParams for the Queue Profile report.
    /// </summary>
    [Guid("F9FF8178-6680-4A25-B48C-17583465BB47")]
    public enum Ebbrep_QueueProfile_SpecificParams
    {
        /// <summary>
        /// The only parameter defined, numbered 1.
        /// </summary>
        gartadex_QueueProfile_ControlReportID = 1,
    }
}
