using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies the report attributes settings.
    /// </summary>
    [Guid("B7AD6FC3-08CD-11D4-9055-00C04F6501E7")]
    public enum Ebbrep_ReportAttributes
    {
        /// <summary>
        /// Only value 2 is defined; 1 is not listed.
        /// </summary>
        gartadex_ReportAttributes_CustomMargins = 2,
    }
}
