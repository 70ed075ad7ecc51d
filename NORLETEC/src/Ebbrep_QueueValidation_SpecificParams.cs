using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QParams for the Queue Validation report.
    /// </summary>
    [Guid("68F26049-C6D5-4FCA-A61B-8991AC8CC29D")]
    public enum Ebbrep_QueueValidation_SpecificParams
    {
        /// <summary>
        /// The queue name comes first and its description second.
        /// </summary>
        gartadex_QueueValidation_QueueName = 1,
        gartadex_QueueValidation_Description = 2,
    }
}
